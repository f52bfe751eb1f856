Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCaldaiaL1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ButtonInviaFW.Text = "INVIA"
        Me.ButtonInviaFW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInviaFW.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonInviaFW.UseVisualStyleBackColor = True
        Me.LabelMHX.AutoEllipsis = True
        Me.LabelMHX.BackColor = System.Drawing.Color.White
        Me.LabelMHX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelMHX.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMHX.Location = New System.Drawing.Point(236, 41)
        Me.LabelMHX.Name = "LabelMHX"
        Me.LabelMHX.Size = New System.Drawing.Size(174, 21)
        Me.LabelMHX.TabIndex = 8
        Me.LabelMHX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSelectFW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelectFW.Location = New System.Drawing.Point(415, 41)
        Me.ButtonSelectFW.Name = "ButtonSelectFW"
        Me.ButtonSelectFW.Size = New System.Drawing.Size(27, 22)
        Me.ButtonSelectFW.TabIndex = 1
        Me.ButtonSelectFW.Text = "..."
        Me.ButtonSelectFW.UseVisualStyleBackColor = True
        Me.ListView1.BackColor = System.Drawing.Color.White
        Me.ListView1.CheckBoxes = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListView1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.ForeColor = System.Drawing.Color.Black
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView1.Location = New System.Drawing.Point(448, 68)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(85, 174)
        Me.ListView1.TabIndex = 9
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 80
        Me.ToolStripStatusLabel12.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel12.Name = "ToolStripStatusLabel12"
        Me.ToolStripStatusLabel12.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel12.Text = "PT1"
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Tahoma", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripStatusLabel4.Text = "   "
        Me.ToolStripStatusLabel5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel5.Text = "PT2"
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Tahoma", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripStatusLabel6.Text = "   "
        Me.ToolStripStatusLabel7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel7.Text = "PT3"
        Me.ToolStripStatusLabel8.Font = New System.Drawing.Font("Tahoma", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripStatusLabel8.Text = "   "
        Me.ToolStripStatusLabel9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel9.Text = "NTC"
        Me.ToolStripStatusLabel10.Font = New System.Drawing.Font("Tahoma", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        Me.ToolStripStatusLabel10.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripStatusLabel10.Text = "   "
        Me.ToolStripStatusLabel11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel11.Name = "ToolStripStatusLabel11"
        Me.ToolStripStatusLabel11.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel11.Text = "0-10V"
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(16, 145)
        Me.ToolStripStatusLabel3.Tag = "204"
        Me.ToolStripStatusLabel3.Text = "PROGRAMMA 3"
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(16, 145)
        Me.ToolStripStatusLabel2.Tag = "203"
        Me.ToolStripStatusLabel2.Text = "PROGRAMMA 2"
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(16, 145)
        Me.ToolStripStatusLabel1.Tag = "202"
        Me.ToolStripStatusLabel1.Text = "PROGRAMMA 1"
        Me.P_ChangeSlave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.P_ChangeSlave.BackColor = System.Drawing.Color.Transparent
        Me.P_ChangeSlave.Controls.Add(Me.TB_NS)
        Me.P_ChangeSlave.Controls.Add(Me.Button_First)
        Me.P_ChangeSlave.Controls.Add(Me.Button_Previous)
        Me.P_ChangeSlave.Controls.Add(Me.Button_Last)
        Me.P_ChangeSlave.Controls.Add(Me.Button_Next)
        Me.P_ChangeSlave.Location = New System.Drawing.Point(1043, 23)
        Me.P_ChangeSlave.Name = "P_ChangeSlave"
        Me.P_ChangeSlave.Size = New System.Drawing.Size(123, 22)
        Me.P_ChangeSlave.TabIndex = 634
        Me.TB_NS.BackColor = System.Drawing.Color.White
        Me.TB_NS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_NS.Location = New System.Drawing.Point(45, 2)
        Me.TB_NS.MaxLength = 3
        Me.TB_NS.Name = "TB_NS"
        Me.TB_NS.Size = New System.Drawing.Size(33, 18)
        Me.TB_NS.TabIndex = 437
        Me.TB_NS.Text = "4"
        Me.TB_NS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Button_First.AutoEllipsis = True
        Me.Button_First.BackgroundImage = CType(resources.GetObject("Button_First.BackgroundImage"), System.Drawing.Image)
        Me.Button_First.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_First.Location = New System.Drawing.Point(1, 1)
        Me.Button_First.Name = "Button_First"
        Me.Button_First.Size = New System.Drawing.Size(20, 20)
        Me.Button_First.TabIndex = 433
        Me.Button_First.UseVisualStyleBackColor = True
        Me.Button_Previous.AutoEllipsis = True
        Me.Button_Previous.BackgroundImage = CType(resources.GetObject("Button_Previous.BackgroundImage"), System.Drawing.Image)
        Me.Button_Previous.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Previous.Location = New System.Drawing.Point(23, 1)
        Me.Button_Previous.Name = "Button_Previous"
        Me.Button_Previous.Size = New System.Drawing.Size(20, 20)
        Me.Button_Previous.TabIndex = 436
        Me.Button_Previous.UseVisualStyleBackColor = True
        Me.Button_Last.AutoEllipsis = True
        Me.Button_Last.BackgroundImage = CType(resources.GetObject("Button_Last.BackgroundImage"), System.Drawing.Image)
        Me.Button_Last.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Last.Location = New System.Drawing.Point(102, 1)
        Me.Button_Last.Name = "Button_Last"
        Me.Button_Last.Size = New System.Drawing.Size(20, 20)
        Me.Button_Last.TabIndex = 434
        Me.Button_Last.UseVisualStyleBackColor = True
        Me.Button_Next.AutoEllipsis = True
        Me.Button_Next.BackgroundImage = CType(resources.GetObject("Button_Next.BackgroundImage"), System.Drawing.Image)
        Me.Button_Next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Next.Location = New System.Drawing.Point(80, 1)
        Me.Button_Next.Name = "Button_Next"
        Me.Button_Next.Size = New System.Drawing.Size(20, 20)
        Me.Button_Next.TabIndex = 435
        Me.Button_Next.UseVisualStyleBackColor = True
        Me.LabelStatusID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelStatusID.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelStatusID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStatusID.ForeColor = System.Drawing.Color.Blue
        Me.LabelStatusID.Location = New System.Drawing.Point(-1, 0)
        Me.LabelStatusID.Name = "LabelStatusID"
        Me.LabelStatusID.Size = New System.Drawing.Size(1317, 22)
        Me.LabelStatusID.TabIndex = 11
        Me.LabelStatusID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OpenFileDialog1.FileName = "OpenFileDialog"
        Me.Timer3.Interval = 4000
        Me.Timer4.Interval = 3000
        Me.Timer5.Interval = 150000
        Me.ButtonDeselect.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeselect.Location = New System.Drawing.Point(154, 45)
        Me.ButtonDeselect.Name = "ButtonDeselect"
        Me.ButtonDeselect.Size = New System.Drawing.Size(37, 23)
        Me.ButtonDeselect.TabIndex = 18
        Me.ButtonDeselect.Text = "[ ]"
        Me.ButtonDeselect.UseVisualStyleBackColor = True
        Me.Button2.AutoEllipsis = True
        Me.Button2.Location = New System.Drawing.Point(111, 103)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 23)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "CHIUDI"
        Me.Button2.UseVisualStyleBackColor = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.NullValue = False
        Me.C_C.DefaultCellStyle = DataGridViewCellStyle1
        Me.C_C.HeaderText = "CC"
        Me.C_C.Name = "C_C"
        Me.CI.DataPropertyName = "IndSlave1"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.CI.DefaultCellStyle = DataGridViewCellStyle2
        Me.CI.HeaderText = "CI"
        Me.CI.Name = "CI"
        Me.CI.ReadOnly = True
        Me.CI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ButtonSelect.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelect.Location = New System.Drawing.Point(111, 45)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.Size = New System.Drawing.Size(37, 23)
        Me.ButtonSelect.TabIndex = 16
        Me.ButtonSelect.Text = "[X]"
        Me.ButtonSelect.UseVisualStyleBackColor = True
        Me.Button1.AutoEllipsis = True
        Me.Button1.Location = New System.Drawing.Point(111, 74)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "INVIA"
        Me.Button1.UseVisualStyleBackColor = True
        Me.TimerCD.Interval = 3000
        Me.Timer1.Interval = 200
        Me.Timer2.Interval = 10
        Me.DataGridViewImageColumn1.FillWeight = 80.0!
        Me.DataGridViewImageColumn1.HeaderText = "ALLARMI"
        Me.DataGridViewImageColumn1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.Width = 107
        Me.TimerDataOra.Interval = 1000
        Me.TimerForzatura.Interval = 10
        Me.DataGridViewImageColumn2.FillWeight = 70.0!
        Me.DataGridViewImageColumn2.HeaderText = "ALLARMI"
        Me.DataGridViewImageColumn2.Image = CType(resources.GetObject("DataGridViewImageColumn2.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn2.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn2.Width = 68
        Me.SaveFileDialogCFG.Filter = "Configuration files (*.cfg)|*.cfg"
        Me.SaveFileDialogCFG.RestoreDirectory = True
        Me.OpenFileDialogCFG.Filter = "Configuration files (*.cfg)|*.cfg"
        Me.OpenFileDialogCFG.RestoreDirectory = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(1172, 672)
        Me.Controls.Add(Me.P_ChangeSlave)
        Me.Controls.Add(Me.LabelStatusID)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmCaldaiaL1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CALDAIA"
        Me.TabControl1.ResumeLayout(False)
        Me.TP1.ResumeLayout(False)
        Me.Panel_MD.ResumeLayout(False)
        Me.Panel_MD.PerformLayout()
        Me.Panel_MI.ResumeLayout(False)
        Me.Panel_MI.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.DGV_Ind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabSlaveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP2.ResumeLayout(False)
        Me.PanelT.ResumeLayout(False)
        Me.PanelF.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.NUD70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_DEC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_INC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.NUD9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.NUD56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.NUD34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.NUD69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OFFSET_PT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OFFSET_PT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OFFSET_PT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OFFSET_NTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.NUD67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.NUD11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.NUD17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP7.ResumeLayout(False)
        Me.GB_CA.ResumeLayout(False)
        Me.GB_CA.PerformLayout()
        Me.StatusStrip5.ResumeLayout(False)
        Me.StatusStrip5.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.NUD_CR_SA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.PA4.ResumeLayout(False)
        Me.PA4.PerformLayout()
        Me.PA2.ResumeLayout(False)
        Me.PA2.PerformLayout()
        Me.PA3.ResumeLayout(False)
        Me.PA3.PerformLayout()
        Me.PA1.ResumeLayout(False)
        Me.PA1.PerformLayout()
        CType(Me.NUD_A_R5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_R4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_R3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_R2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_R1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.TP4.ResumeLayout(False)
        CType(Me.GIFW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Rec.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.PanelStop.ResumeLayout(False)
        Me.PanelStop.PerformLayout()
        CType(Me.DGV_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabStatoCaldaiaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxS.ResumeLayout(False)
        Me.GroupBoxS.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.NUD_MAN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NUD_010V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP3.ResumeLayout(False)
        Me.StatusStrip3.ResumeLayout(False)
        Me.StatusStrip3.PerformLayout()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GB1.ResumeLayout(False)
        Me.GroupBox_SetDataOra.ResumeLayout(False)
        Me.GroupBox_SetDataOra.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP5.ResumeLayout(False)
        CType(Me.DGV_CHIAMATE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabChiamateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP6.ResumeLayout(False)
        Me.GroupBoxFW.ResumeLayout(False)
        Me.GroupBoxFW.PerformLayout()
        Me.P_ChangeSlave.ResumeLayout(False)
        Me.P_ChangeSlave.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
