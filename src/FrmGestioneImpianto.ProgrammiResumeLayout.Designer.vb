Partial Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestioneImpianto))
        '
        'P12
        '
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
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Lavender
        Me.TabPage10.Controls.Add(Me.myPB)
        Me.TabPage10.Controls.Add(Me.GroupBoxFW)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1177, 581)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Tag = "4"
        Me.TabPage10.Text = "FIRMWARE"
        '
        'myPB
        '
        Me.myPB.BackColor = System.Drawing.Color.White
        Me.myPB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.myPB.Color = System.Drawing.Color.LimeGreen
        Me.myPB.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myPB.ForeColor = System.Drawing.Color.Red
        Me.myPB.Location = New System.Drawing.Point(-1, 531)
        Me.myPB.Maximum = 100
        Me.myPB.Message = ""
        Me.myPB.Name = "myPB"
        Me.myPB.Size = New System.Drawing.Size(1179, 51)
        Me.myPB.TabIndex = 16
        Me.myPB.Value = 0
        Me.myPB.Visible = False
        '
        'GroupBoxFW
        '
        Me.GroupBoxFW.Controls.Add(Me.Label630)
        Me.GroupBoxFW.Controls.Add(Me.ButtonInviaFW)
        Me.GroupBoxFW.Controls.Add(Me.LabelFWN)
        Me.GroupBoxFW.Controls.Add(Me.ButtonSelectFW)
        Me.GroupBoxFW.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxFW.Location = New System.Drawing.Point(396, 209)
        Me.GroupBoxFW.Name = "GroupBoxFW"
        Me.GroupBoxFW.Size = New System.Drawing.Size(385, 131)
        Me.GroupBoxFW.TabIndex = 15
        Me.GroupBoxFW.TabStop = False
        '
        'Label630
        '
        Me.Label630.AutoSize = True
        Me.Label630.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label630.Location = New System.Drawing.Point(41, 46)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(52, 12)
        Me.Label630.TabIndex = 12
        Me.Label630.Tag = "131"
        Me.Label630.Text = "Nome file"
        '
        'ButtonInviaFW
        '
        Me.ButtonInviaFW.Enabled = False
        Me.ButtonInviaFW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInviaFW.Image = CType(resources.GetObject("ButtonInviaFW.Image"), System.Drawing.Image)
        Me.ButtonInviaFW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonInviaFW.Location = New System.Drawing.Point(256, 59)
        Me.ButtonInviaFW.Name = "ButtonInviaFW"
        Me.ButtonInviaFW.Size = New System.Drawing.Size(85, 22)
        Me.ButtonInviaFW.TabIndex = 5
        Me.ButtonInviaFW.Tag = "10"
        Me.ButtonInviaFW.Text = "INVIA"
        Me.ButtonInviaFW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInviaFW.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonInviaFW.UseVisualStyleBackColor = True
        '
        'LabelFWN
        '
        Me.LabelFWN.BackColor = System.Drawing.Color.White
        Me.LabelFWN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFWN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFWN.Location = New System.Drawing.Point(43, 59)
        Me.LabelFWN.Name = "LabelFWN"
        Me.LabelFWN.Size = New System.Drawing.Size(174, 21)
        Me.LabelFWN.TabIndex = 8
        Me.LabelFWN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSelectFW
        '
        Me.ButtonSelectFW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelectFW.Location = New System.Drawing.Point(223, 59)
        Me.ButtonSelectFW.Name = "ButtonSelectFW"
        Me.ButtonSelectFW.Size = New System.Drawing.Size(27, 22)
        Me.ButtonSelectFW.TabIndex = 1
        Me.ButtonSelectFW.Text = "..."
        Me.ButtonSelectFW.UseVisualStyleBackColor = True
        '
        'P_ChangeSlave
        '
        Me.P_ChangeSlave.BackColor = System.Drawing.Color.Transparent
        Me.P_ChangeSlave.Controls.Add(Me.TB_NS)
        Me.P_ChangeSlave.Controls.Add(Me.Button_First)
        Me.P_ChangeSlave.Controls.Add(Me.Button_Previous)
        Me.P_ChangeSlave.Controls.Add(Me.Button_Last)
        Me.P_ChangeSlave.Controls.Add(Me.Button_Next)
        Me.P_ChangeSlave.Location = New System.Drawing.Point(1070, 23)
        Me.P_ChangeSlave.Name = "P_ChangeSlave"
        Me.P_ChangeSlave.Size = New System.Drawing.Size(123, 22)
        Me.P_ChangeSlave.TabIndex = 633
        '
        'TB_NS
        '
        Me.TB_NS.BackColor = System.Drawing.Color.White
        Me.TB_NS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_NS.Location = New System.Drawing.Point(45, 2)
        Me.TB_NS.MaxLength = 3
        Me.TB_NS.Name = "TB_NS"
        Me.TB_NS.Size = New System.Drawing.Size(33, 18)
        Me.TB_NS.TabIndex = 437
        Me.TB_NS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_First
        '
        Me.Button_First.AutoEllipsis = True
        Me.Button_First.BackgroundImage = CType(resources.GetObject("Button_First.BackgroundImage"), System.Drawing.Image)
        Me.Button_First.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_First.Location = New System.Drawing.Point(1, 1)
        Me.Button_First.Name = "Button_First"
        Me.Button_First.Size = New System.Drawing.Size(20, 20)
        Me.Button_First.TabIndex = 433
        Me.Button_First.UseVisualStyleBackColor = True
        '
        'Button_Previous
        '
        Me.Button_Previous.AutoEllipsis = True
        Me.Button_Previous.BackgroundImage = CType(resources.GetObject("Button_Previous.BackgroundImage"), System.Drawing.Image)
        Me.Button_Previous.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Previous.Location = New System.Drawing.Point(23, 1)
        Me.Button_Previous.Name = "Button_Previous"
        Me.Button_Previous.Size = New System.Drawing.Size(20, 20)
        Me.Button_Previous.TabIndex = 436
        Me.Button_Previous.UseVisualStyleBackColor = True
        '
        'Button_Last
        '
        Me.Button_Last.AutoEllipsis = True
        Me.Button_Last.BackgroundImage = CType(resources.GetObject("Button_Last.BackgroundImage"), System.Drawing.Image)
        Me.Button_Last.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Last.Location = New System.Drawing.Point(102, 1)
        Me.Button_Last.Name = "Button_Last"
        Me.Button_Last.Size = New System.Drawing.Size(20, 20)
        Me.Button_Last.TabIndex = 434
        Me.Button_Last.UseVisualStyleBackColor = True
        '
        'Button_Next
        '
        Me.Button_Next.AutoEllipsis = True
        Me.Button_Next.BackgroundImage = CType(resources.GetObject("Button_Next.BackgroundImage"), System.Drawing.Image)
        Me.Button_Next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Next.Location = New System.Drawing.Point(80, 1)
        Me.Button_Next.Name = "Button_Next"
        Me.Button_Next.Size = New System.Drawing.Size(20, 20)
        Me.Button_Next.TabIndex = 435
        Me.Button_Next.UseVisualStyleBackColor = True
        '
        'LabelStatusID
        '
        Me.LabelStatusID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelStatusID.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelStatusID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStatusID.ForeColor = System.Drawing.Color.Blue
        Me.LabelStatusID.Location = New System.Drawing.Point(-1, 0)
        Me.LabelStatusID.Name = "LabelStatusID"
        Me.LabelStatusID.Size = New System.Drawing.Size(2442, 22)
        Me.LabelStatusID.TabIndex = 10
        Me.LabelStatusID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog"
        '
        'TimerCD
        '
        Me.TimerCD.Interval = 3000
        '
        'TimerDataOra
        '
        Me.TimerDataOra.Interval = 1000
        '
        'TimerForzatura
        '
        Me.TimerForzatura.Interval = 10
        '
        'SaveFileDialogCFG
        '
        Me.SaveFileDialogCFG.Filter = "Configuration files (*.cfg)|*.cfg"
        Me.SaveFileDialogCFG.RestoreDirectory = True
        '
        'OpenFileDialogCFG
        '
        Me.OpenFileDialogCFG.Filter = "Configuration files (*.cfg)|*.cfg"
        Me.OpenFileDialogCFG.RestoreDirectory = True
        '
        'TabGestioneImpiantoBindingSource
        '
        Me.TabGestioneImpiantoBindingSource.DataMember = "TabGestioneImpianto"
        Me.TabGestioneImpiantoBindingSource.DataSource = Me.DatabaseDataSet
        '
        'TabStatoGestioneImpiantoTableAdapter
        '
        Me.TabStatoGestioneImpiantoTableAdapter.ClearBeforeFill = True
        '
        'FrmGestioneImpianto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(1200, 637)
        Me.Controls.Add(Me.LabelStatusID)
        Me.Controls.Add(Me.P_ChangeSlave)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmGestioneImpianto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GESTIONE IMPIANTO"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.GIFW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.GroupBoxS.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GB_R.ResumeLayout(False)
        Me.GB_R.PerformLayout()
        Me.GB_I.ResumeLayout(False)
        Me.GB_I.PerformLayout()
        CType(Me.NUD_OFFSET_NTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OFFSET_PT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OFFSET_PT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OFFSET_PT1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_RB1.ResumeLayout(False)
        Me.P_RB1.PerformLayout()
        Me.P_RB5.ResumeLayout(False)
        Me.P_RB5.PerformLayout()
        Me.P_RB4.ResumeLayout(False)
        Me.P_RB4.PerformLayout()
        Me.P_RB3.ResumeLayout(False)
        Me.P_RB3.PerformLayout()
        Me.P_RB2.ResumeLayout(False)
        Me.P_RB2.PerformLayout()
        CType(Me.NUD1_MIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD1_MAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD2_MIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD2_MAX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_U.ResumeLayout(False)
        Me.GB_U.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel_Forz_OC1.ResumeLayout(False)
        Me.Panel_Forz_OC2.ResumeLayout(False)
        CType(Me.NUD_Forz_0_10V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Forz_4_20mA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_G.ResumeLayout(False)
        Me.GB_G.PerformLayout()
        Me.GB_Rec.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.PanelStop.ResumeLayout(False)
        Me.PanelStop.PerformLayout()
        CType(Me.DGV_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabStatoGestioneImpiantoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageAlm.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GB_A.ResumeLayout(False)
        Me.GB_A.PerformLayout()
        Me.StatusStrip5.ResumeLayout(False)
        Me.StatusStrip5.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.PA4.ResumeLayout(False)
        Me.PA4.PerformLayout()
        Me.PA2.ResumeLayout(False)
        Me.PA2.PerformLayout()
        Me.PA3.ResumeLayout(False)
        Me.PA3.PerformLayout()
        CType(Me.NUD_A_R6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PA1.ResumeLayout(False)
        Me.PA1.PerformLayout()
        CType(Me.NUD_A_R5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_R4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_R3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_R2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_R1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel_Cons_Allarme.ResumeLayout(False)
        Me.Panel_Cons_Allarme.PerformLayout()
        Me.Panel_Cons_PropN.ResumeLayout(False)
        Me.Panel_Cons_PropN.PerformLayout()
        Me.Pnl_Out_Prop_Bririzo.ResumeLayout(False)
        CType(Me.NUD_Out_Prop_Bririzo_ModMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Out_Prop_Bririzo_ModMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Out_Prop_Bririzo_OutMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Out_Prop_Bririzo_OutMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Cons_Mod.ResumeLayout(False)
        Me.Panel_Cons_Mod.PerformLayout()
        Me.Pnl_OutMod.ResumeLayout(False)
        CType(Me.NUD_OutMod_ModStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OutMod_DiffMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OutMod_DiffMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Cons_ValvMix.ResumeLayout(False)
        Me.Panel_Cons_ValvMix.PerformLayout()
        Me.Pnl_OutValvMix.ResumeLayout(False)
        CType(Me.NUD__OutValvMix_C_TCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD__OutValvMix_C_TCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD__OutValvMix_F_TCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD__OutValvMix_F_TCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD__OutValvMix_C_PFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OutValvMix_PerCamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD__OutValvMix_F_LMinC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OutValvMix_DiffCald, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD__OutValvMix_F_PFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OutValvMix_PidD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD__OutValvMix_C_PFC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD__OutValvMix_C_LMaxC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD__OutValvMix_F_LMaxC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OutValvMix_PidI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD__OutValvMix_F_PFC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OutValvMix_3pt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD__OutValvMix_C_LMinC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OutValvMix_PidP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OutValvMix_Corsa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Cons_DGT.ResumeLayout(False)
        Me.Panel_Cons_DGT.PerformLayout()
        Me.Pnl_InputDGT.ResumeLayout(False)
        Me.Pnl_InputDGT.PerformLayout()
        CType(Me.NUD_IndRif_DGT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Cons_PropAn.ResumeLayout(False)
        Me.Panel_Cons_PropAn.PerformLayout()
        Me.Pnl_Out_Prop_In_An.ResumeLayout(False)
        CType(Me.NUD_Out_Prop_In_An_DeltaMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Out_Prop_In_An_DeltaMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Cons_Gen.ResumeLayout(False)
        Me.Panel69.ResumeLayout(False)
        CType(Me.NUD_CG_IstDisatt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_CG_IstAtt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Cons_SogliaAn.ResumeLayout(False)
        Me.Panel_Cons_SogliaAn.PerformLayout()
        Me.Pnl_SogliaSgnAn.ResumeLayout(False)
        Me.Pnl_SogliaSgnAn.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NUD_SogliaSgnAn_ValLim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_SogliaSgnAn_Isteresi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Cons_RichiestaN.ResumeLayout(False)
        Me.Panel_Cons_RichiestaN.PerformLayout()
        Me.Pnl_OutBririzo.ResumeLayout(False)
        CType(Me.NUD_OutBririzo_max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OutBririzo_min, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Cons_DeltaT.ResumeLayout(False)
        Me.Panel_Cons_DeltaT.PerformLayout()
        Me.Pnl_DeltaT.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.NUD_DeT_Diff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_DeT_Isteresi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Cons_SogliaT.ResumeLayout(False)
        Me.Panel_Cons_SogliaT.PerformLayout()
        Me.Pnl_SogliaT.ResumeLayout(False)
        Me.Pnl_SogliaT.PerformLayout()
        Me.Panel_ST_EXT.ResumeLayout(False)
        Me.Panel_ST_EXT.PerformLayout()
        CType(Me.NUD_SogliaT_Temp_EXT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel_ST_PT1_E.ResumeLayout(False)
        Me.Panel_ST_PT1_E.PerformLayout()
        CType(Me.NUD_SogliaT_Temp_PT1_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ST_PT2_E.ResumeLayout(False)
        Me.Panel_ST_PT2_E.PerformLayout()
        CType(Me.NUD_SogliaT_Temp_PT2_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ST_PT3_E.ResumeLayout(False)
        Me.Panel_ST_PT3_E.PerformLayout()
        CType(Me.NUD_SogliaT_Temp_PT3_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ST_NTC_E.ResumeLayout(False)
        Me.Panel_ST_NTC_E.PerformLayout()
        CType(Me.NUD_SogliaT_Temp_NTC_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel_ST_PT1.ResumeLayout(False)
        Me.Panel_ST_PT1.PerformLayout()
        CType(Me.NUD_SogliaT_Temp_PT1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ST_PT2.ResumeLayout(False)
        Me.Panel_ST_PT2.PerformLayout()
        CType(Me.NUD_SogliaT_Temp_PT2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ST_PT3.ResumeLayout(False)
        Me.Panel_ST_PT3.PerformLayout()
        CType(Me.NUD_SogliaT_Temp_PT3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ST_NTC.ResumeLayout(False)
        Me.Panel_ST_NTC.PerformLayout()
        CType(Me.NUD_SogliaT_Temp_NTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_SogliaT_IndRif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_SogliaT_Isteresi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Out.ResumeLayout(False)
        Me.TP3.ResumeLayout(False)
        Me.GB1.ResumeLayout(False)
        Me.GroupBox_SetDataOra.ResumeLayout(False)
        Me.GroupBox_SetDataOra.PerformLayout()
        Me.StatusStrip3.ResumeLayout(False)
        Me.StatusStrip3.PerformLayout()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBoxFW.ResumeLayout(False)
        Me.GroupBoxFW.PerformLayout()
        Me.P_ChangeSlave.ResumeLayout(False)
        Me.P_ChangeSlave.PerformLayout()
        CType(Me.TabGestioneImpiantoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
