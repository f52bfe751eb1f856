Partial Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.TabControl1.Controls.Add(Me.Tab_Operativi)
        Me.TabControl1.Controls.Add(Me.Tab_Informazione)
        Me.TabControl1.Controls.Add(Me.Tab_Firmware)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(914, 561)
        Me.TabControl1.TabIndex = 965
        Me.TabControl1.Tag = ""
        '
        'Tab_Service
        '
        Me.Tab_Service.BackColor = System.Drawing.Color.Lavender
        Me.Tab_Service.Controls.Add(Me.TabControl_SER)
        Me.Tab_Service.Location = New System.Drawing.Point(4, 23)
        Me.Tab_Service.Name = "Tab_Service"
        Me.Tab_Service.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Service.Size = New System.Drawing.Size(906, 534)
        Me.Tab_Service.TabIndex = 0
        Me.Tab_Service.Tag = "1"
        Me.Tab_Service.Text = "SERVICE"
        Me.Tab_Service.UseVisualStyleBackColor = True
        '
        'TabControl_SER
        '
        Me.TabControl_SER.Controls.Add(Me.TabPage_Sistema)
        Me.TabControl_SER.Controls.Add(Me.TabPage_Forzature)
        Me.TabControl_SER.Location = New System.Drawing.Point(4, 4)
        Me.TabControl_SER.Name = "TabControl_SER"
        Me.TabControl_SER.SelectedIndex = 0
        Me.TabControl_SER.Size = New System.Drawing.Size(898, 526)
        Me.TabControl_SER.TabIndex = 0
        Me.TabControl_SER.Tag = "12"
        '
        'TabPage_Sistema
        '
        Me.TabPage_Sistema.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_Sistema.Controls.Add(Me.Label106)
        Me.TabPage_Sistema.Controls.Add(Me.Label105)
        Me.TabPage_Sistema.Controls.Add(Me.L_MB)
        Me.TabPage_Sistema.Controls.Add(Me.Label102)
        Me.TabPage_Sistema.Controls.Add(Me.Label103)
        Me.TabPage_Sistema.Controls.Add(Me.L_IB2)
        Me.TabPage_Sistema.Controls.Add(Me.L_IB1)
        Me.TabPage_Sistema.Controls.Add(Me.LabelT57)
        Me.TabPage_Sistema.Controls.Add(Me.LabelT56)
        Me.TabPage_Sistema.Controls.Add(Me.LabelT55)
        Me.TabPage_Sistema.Controls.Add(Me.LabelT54)
        Me.TabPage_Sistema.Controls.Add(Me.NumericUpDownT1)
        Me.TabPage_Sistema.Controls.Add(Me.Label3)
        Me.TabPage_Sistema.Controls.Add(Me.NumericUpDownT134)
        Me.TabPage_Sistema.Controls.Add(Me.Label2)
        Me.TabPage_Sistema.Controls.Add(Me.Label_Commissioning)
        Me.TabPage_Sistema.Controls.Add(Me.Label_CD)
        Me.TabPage_Sistema.Controls.Add(Me.Label_BoilerSN)
        Me.TabPage_Sistema.Controls.Add(Me.Label1)
        Me.TabPage_Sistema.Controls.Add(Me.L_FWB)
        Me.TabPage_Sistema.Controls.Add(Me.Label245)
        Me.TabPage_Sistema.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_Sistema.Name = "TabPage_Sistema"
        Me.TabPage_Sistema.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Sistema.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_Sistema.TabIndex = 0
        Me.TabPage_Sistema.Text = "SISTEMA"
        '
        'Label106
        '
        Me.Label106.AutoEllipsis = True
        Me.Label106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(268, 5)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(87, 32)
        Me.Label106.TabIndex = 1432
        Me.Label106.Tag = "54"
        Me.Label106.Text = "Secondario"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label105
        '
        Me.Label105.AutoEllipsis = True
        Me.Label105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(167, 5)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(87, 32)
        Me.Label105.TabIndex = 1431
        Me.Label105.Tag = "53"
        Me.Label105.Text = "Primario"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'L_MB
        '
        Me.L_MB.BackColor = System.Drawing.Color.White
        Me.L_MB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_MB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MB.ForeColor = System.Drawing.Color.Black
        Me.L_MB.Location = New System.Drawing.Point(176, 64)
        Me.L_MB.Margin = New System.Windows.Forms.Padding(3)
        Me.L_MB.Name = "L_MB"
        Me.L_MB.Size = New System.Drawing.Size(100, 20)
        Me.L_MB.TabIndex = 1430
        Me.L_MB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.AutoEllipsis = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(20, 66)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(150, 16)
        Me.Label102.TabIndex = 1429
        Me.Label102.Tag = "51"
        Me.Label102.Text = "MATRICOLA"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.AutoEllipsis = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(20, 40)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(150, 16)
        Me.Label103.TabIndex = 1428
        Me.Label103.Tag = "52"
        Me.Label103.Text = "INDIRIZZO BUS"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_IB2
        '
        Me.L_IB2.BackColor = System.Drawing.Color.White
        Me.L_IB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_IB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_IB2.ForeColor = System.Drawing.Color.Black
        Me.L_IB2.Location = New System.Drawing.Point(276, 38)
        Me.L_IB2.Name = "L_IB2"
        Me.L_IB2.Size = New System.Drawing.Size(70, 20)
        Me.L_IB2.TabIndex = 1427
        Me.L_IB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_IB2.Visible = False
        '
        'L_IB1
        '
        Me.L_IB1.BackColor = System.Drawing.Color.White
        Me.L_IB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_IB1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_IB1.ForeColor = System.Drawing.Color.Black
        Me.L_IB1.Location = New System.Drawing.Point(176, 38)
        Me.L_IB1.Name = "L_IB1"
        Me.L_IB1.Size = New System.Drawing.Size(70, 20)
        Me.L_IB1.TabIndex = 1426
        Me.L_IB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_IB1.Visible = False
        '
        'Label_CD
        '
        Me.Label_CD.AutoEllipsis = True
        Me.Label_CD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CD.ForeColor = System.Drawing.Color.Black
        Me.Label_CD.Location = New System.Drawing.Point(20, 144)
        Me.Label_CD.Name = "Label_CD"
        Me.Label_CD.Size = New System.Drawing.Size(150, 16)
        Me.Label_CD.TabIndex = 920
        Me.Label_CD.Tag = "57"
        Me.Label_CD.Text = "MESSA IN SERVIZIO"
        Me.Label_CD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 118)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 16)
        Me.Label1.TabIndex = 463
        Me.Label1.Tag = "56"
        Me.Label1.Text = "NUMERO DI SERIE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_FWB
        '
        Me.L_FWB.BackColor = System.Drawing.Color.White
        Me.L_FWB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_FWB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_FWB.ForeColor = System.Drawing.Color.Black
        Me.L_FWB.Location = New System.Drawing.Point(176, 90)
        Me.L_FWB.Margin = New System.Windows.Forms.Padding(3)
        Me.L_FWB.Name = "L_FWB"
        Me.L_FWB.Size = New System.Drawing.Size(100, 20)
        Me.L_FWB.TabIndex = 462
        Me.L_FWB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label245
        '
        Me.Label245.AutoEllipsis = True
        Me.Label245.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.Black
        Me.Label245.Location = New System.Drawing.Point(20, 92)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(150, 16)
        Me.Label245.TabIndex = 461
        Me.Label245.Tag = "55"
        Me.Label245.Text = "REVISIONE FIRMWARE"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage_Forzature
        '
        Me.TabPage_Forzature.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_Forzature.Controls.Add(Me.PanelForz1)
        Me.TabPage_Forzature.Controls.Add(Me.Label119)
        Me.TabPage_Forzature.Controls.Add(Me.Label118)
        Me.TabPage_Forzature.Controls.Add(Me.Label117)
        Me.TabPage_Forzature.Controls.Add(Me.Label116)
        Me.TabPage_Forzature.Controls.Add(Me.Label14)
        Me.TabPage_Forzature.Controls.Add(Me.Label13)
        Me.TabPage_Forzature.Controls.Add(Me.Label12)
        Me.TabPage_Forzature.Controls.Add(Me.Label11)
        Me.TabPage_Forzature.Controls.Add(Me.Label10)
        Me.TabPage_Forzature.Controls.Add(Me.Label9)
        Me.TabPage_Forzature.Controls.Add(Me.Label8)
        Me.TabPage_Forzature.Controls.Add(Me.Label7)
        Me.TabPage_Forzature.Controls.Add(Me.Label6)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_PT10)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_PT9)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_PT8)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_PT7)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_PT6)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_PT5)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_PT4)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_PT3)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_PT2)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_PT1)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_IC3)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_IC2)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_IC1)
        Me.TabPage_Forzature.Controls.Add(Me.Label115)
        Me.TabPage_Forzature.Controls.Add(Me.Label114)
        Me.TabPage_Forzature.Controls.Add(Me.Label113)
        Me.TabPage_Forzature.Controls.Add(Me.Label112)
        Me.TabPage_Forzature.Controls.Add(Me.Label111)
        Me.TabPage_Forzature.Controls.Add(Me.Label110)
        Me.TabPage_Forzature.Controls.Add(Me.Label109)
        Me.TabPage_Forzature.Controls.Add(Me.Label108)
        Me.TabPage_Forzature.Controls.Add(Me.Label107)
        Me.TabPage_Forzature.Controls.Add(Me.Label15)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_OT1)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_OC2)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_OC1)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_V3B)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_V3A)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_V2B)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_V2A)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_V1B)
        Me.TabPage_Forzature.Controls.Add(Me.LabelF_V1A)
        Me.TabPage_Forzature.Controls.Add(Me.Label5)
        Me.TabPage_Forzature.Controls.Add(Me.Label4)
        Me.TabPage_Forzature.Controls.Add(Me.PanelForz2)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT91)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT90)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT89)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT88)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT87)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT86)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT85)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT84)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT82)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT81)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT80)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT79)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT78)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT77)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT76)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT75)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT74)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT73)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT72)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT71)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT70)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT69)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT68)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT67)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT66)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT65)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT64)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT63)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT62)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT61)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT60)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT59)
        Me.TabPage_Forzature.Controls.Add(Me.LabelT58)
        Me.TabPage_Forzature.Controls.Add(Me.NumericUpDownT2)
        Me.TabPage_Forzature.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_Forzature.Name = "TabPage_Forzature"
        Me.TabPage_Forzature.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Forzature.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_Forzature.TabIndex = 1
        Me.TabPage_Forzature.Text = "FORZATURE"
        '
        'PanelForz1
        '
        Me.PanelForz1.Controls.Add(Me.NumericUpDown1)
        Me.PanelForz1.Controls.Add(Me.DomainUpDown1)
        Me.PanelForz1.Controls.Add(Me.DomainUpDown2)
        Me.PanelForz1.Controls.Add(Me.DomainUpDown3)
        Me.PanelForz1.Controls.Add(Me.DomainUpDown4)
        Me.PanelForz1.Controls.Add(Me.DomainUpDown5)
        Me.PanelForz1.Controls.Add(Me.DomainUpDown6)
        Me.PanelForz1.Controls.Add(Me.NumericUpDown2)
        Me.PanelForz1.Controls.Add(Me.NumericUpDown3)
        Me.PanelForz1.Controls.Add(Me.CheckBox1)
        Me.PanelForz1.Controls.Add(Me.CheckBox2)
        Me.PanelForz1.Controls.Add(Me.CheckBox3)
        Me.PanelForz1.Controls.Add(Me.CheckBox4)
        Me.PanelForz1.Controls.Add(Me.CheckBox5)
        Me.PanelForz1.Controls.Add(Me.CheckBox6)
        Me.PanelForz1.Controls.Add(Me.CheckBox7)
        Me.PanelForz1.Controls.Add(Me.CheckBox8)
        Me.PanelForz1.Controls.Add(Me.CheckBox9)
        Me.PanelForz1.Location = New System.Drawing.Point(395, 31)
        Me.PanelForz1.Name = "PanelForz1"
        Me.PanelForz1.Size = New System.Drawing.Size(84, 283)
        Me.PanelForz1.TabIndex = 1211
        '
        'PanelForz2
        '
        Me.PanelForz2.Controls.Add(Me.Label494)
        Me.PanelForz2.Controls.Add(Me.BFstart)
        Me.PanelForz2.Controls.Add(Me.BFstop)
        Me.PanelForz2.Controls.Add(Me.DTPF)
        Me.PanelForz2.Location = New System.Drawing.Point(25, 398)
        Me.PanelForz2.Name = "PanelForz2"
        Me.PanelForz2.Size = New System.Drawing.Size(232, 64)
        Me.PanelForz2.TabIndex = 1212
        '
        'Label494
        '
        Me.Label494.AutoEllipsis = True
        Me.Label494.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label494.ForeColor = System.Drawing.Color.Blue
        Me.Label494.Location = New System.Drawing.Point(12, 2)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(134, 19)
        Me.Label494.TabIndex = 1094
        Me.Label494.Tag = "61"
        Me.Label494.Text = "Timeout forzature"
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTPF
        '
        Me.DTPF.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPF.CalendarForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.DTPF.CustomFormat = "HH:mm:ss"
        Me.DTPF.Font = New System.Drawing.Font("DejaVu Sans Mono", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPF.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPF.Location = New System.Drawing.Point(14, 23)
        Me.DTPF.MinDate = New Date(2026, 1, 1, 0, 0, 0, 0)
        Me.DTPF.Name = "DTPF"
        Me.DTPF.ShowUpDown = True
        Me.DTPF.Size = New System.Drawing.Size(106, 23)
        Me.DTPF.TabIndex = 1091
        Me.DTPF.Value = New Date(2026, 4, 26, 0, 0, 0, 0)
        '
        'Tab_Generali
        '
        Me.Tab_Generali.BackColor = System.Drawing.Color.Lavender
        Me.Tab_Generali.Controls.Add(Me.TabControl_GEN)
        Me.Tab_Generali.Location = New System.Drawing.Point(4, 23)
        Me.Tab_Generali.Name = "Tab_Generali"
        Me.Tab_Generali.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Generali.Size = New System.Drawing.Size(906, 534)
        Me.Tab_Generali.TabIndex = 1
        Me.Tab_Generali.Tag = "2"
        Me.Tab_Generali.Text = "GENERALI"
        Me.Tab_Generali.UseVisualStyleBackColor = True
        '
        'TabControl_GEN
        '
        Me.TabControl_GEN.Controls.Add(Me.TabPage_Ingressi)
        Me.TabControl_GEN.Controls.Add(Me.TabPage_Uscite)
        Me.TabControl_GEN.Controls.Add(Me.TabPage_Porte)
        Me.TabControl_GEN.Controls.Add(Me.TabPage_ScaleOffset)
        Me.TabControl_GEN.Location = New System.Drawing.Point(4, 4)
        Me.TabControl_GEN.Name = "TabControl_GEN"
        Me.TabControl_GEN.SelectedIndex = 0
        Me.TabControl_GEN.Size = New System.Drawing.Size(898, 526)
        Me.TabControl_GEN.TabIndex = 0
        Me.TabControl_GEN.Tag = "19"
        '
        'TabPage_Ingressi
        '
        Me.TabPage_Ingressi.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT24)
        Me.TabPage_Ingressi.Controls.Add(Me.Label26)
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT23)
        Me.TabPage_Ingressi.Controls.Add(Me.Label25)
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT22)
        Me.TabPage_Ingressi.Controls.Add(Me.Label24)
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT21)
        Me.TabPage_Ingressi.Controls.Add(Me.Label23)
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT20)
        Me.TabPage_Ingressi.Controls.Add(Me.Label22)
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT19)
        Me.TabPage_Ingressi.Controls.Add(Me.Label21)
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT18)
        Me.TabPage_Ingressi.Controls.Add(Me.Label20)
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT17)
        Me.TabPage_Ingressi.Controls.Add(Me.Label19)
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT16)
        Me.TabPage_Ingressi.Controls.Add(Me.Label18)
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT15)
        Me.TabPage_Ingressi.Controls.Add(Me.Label671)
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT14)
        Me.TabPage_Ingressi.Controls.Add(Me.Label17)
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT13)
        Me.TabPage_Ingressi.Controls.Add(Me.Label16)
        Me.TabPage_Ingressi.Controls.Add(Me.NumericUpDownT32)
        Me.TabPage_Ingressi.Controls.Add(Me.Label666)
        Me.TabPage_Ingressi.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_Ingressi.Name = "TabPage_Ingressi"
        Me.TabPage_Ingressi.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_Ingressi.TabIndex = 3
        Me.TabPage_Ingressi.Text = "INGRESSI"
        '
        'NumericUpDownT20
        '
        Me.NumericUpDownT20.AccessibleDescription = ""
        Me.NumericUpDownT20.AccessibleName = ""
        Me.NumericUpDownT20.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT20.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT20.InterceptArrowKeys = False
        Me.NumericUpDownT20.ItemsCP = New String() {"0=OFF", "1=Pulsante emergenza"}
        Me.NumericUpDownT20.Livello = 1
        Me.NumericUpDownT20.Location = New System.Drawing.Point(66, 246)
        Me.NumericUpDownT20.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT20.myB = 0
        Me.NumericUpDownT20.myDimValue = 1
        Me.NumericUpDownT20.myEnabled = False
        Me.NumericUpDownT20.myOffset = 0
        Me.NumericUpDownT20.myP = 0
        Me.NumericUpDownT20.Name = "NumericUpDownT20"
        Me.NumericUpDownT20.ReadOnly = True
        Me.NumericUpDownT20.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT20.TabIndex = 1092
        Me.NumericUpDownT20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT20.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(20, 248)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 16)
        Me.Label22.TabIndex = 1091
        Me.Label22.Tag = ""
        Me.Label22.Text = "PT6"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownT19
        '
        Me.NumericUpDownT19.AccessibleDescription = ""
        Me.NumericUpDownT19.AccessibleName = ""
        Me.NumericUpDownT19.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT19.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT19.InterceptArrowKeys = False
        Me.NumericUpDownT19.ItemsCP = New String() {"0=OFF", "1=Temperatura degasatore"}
        Me.NumericUpDownT19.Livello = 1
        Me.NumericUpDownT19.Location = New System.Drawing.Point(66, 220)
        Me.NumericUpDownT19.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT19.myB = 0
        Me.NumericUpDownT19.myDimValue = 1
        Me.NumericUpDownT19.myEnabled = False
        Me.NumericUpDownT19.myOffset = 0
        Me.NumericUpDownT19.myP = 0
        Me.NumericUpDownT19.Name = "NumericUpDownT19"
        Me.NumericUpDownT19.ReadOnly = True
        Me.NumericUpDownT19.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT19.TabIndex = 1090
        Me.NumericUpDownT19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT19.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(20, 222)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 16)
        Me.Label21.TabIndex = 1089
        Me.Label21.Tag = ""
        Me.Label21.Text = "PT5"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownT18
        '
        Me.NumericUpDownT18.AccessibleDescription = ""
        Me.NumericUpDownT18.AccessibleName = ""
        Me.NumericUpDownT18.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT18.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT18.InterceptArrowKeys = False
        Me.NumericUpDownT18.ItemsCP = New String() {"0=OFF", "1=Reset allarmi"}
        Me.NumericUpDownT18.Livello = 1
        Me.NumericUpDownT18.Location = New System.Drawing.Point(66, 194)
        Me.NumericUpDownT18.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT18.myB = 0
        Me.NumericUpDownT18.myDimValue = 1
        Me.NumericUpDownT18.myEnabled = False
        Me.NumericUpDownT18.myOffset = 0
        Me.NumericUpDownT18.myP = 0
        Me.NumericUpDownT18.Name = "NumericUpDownT18"
        Me.NumericUpDownT18.ReadOnly = True
        Me.NumericUpDownT18.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT18.TabIndex = 1088
        Me.NumericUpDownT18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT18.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(20, 196)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 16)
        Me.Label20.TabIndex = 1087
        Me.Label20.Tag = ""
        Me.Label20.Text = "PT4"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownT17
        '
        Me.NumericUpDownT17.AccessibleDescription = ""
        Me.NumericUpDownT17.AccessibleName = ""
        Me.NumericUpDownT17.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT17.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT17.InterceptArrowKeys = False
        Me.NumericUpDownT17.ItemsCP = New String() {"0=OFF", "1=Alto livello degasatore"}
        Me.NumericUpDownT17.Livello = 1
        Me.NumericUpDownT17.Location = New System.Drawing.Point(66, 168)
        Me.NumericUpDownT17.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT17.myB = 0
        Me.NumericUpDownT17.myDimValue = 1
        Me.NumericUpDownT17.myEnabled = False
        Me.NumericUpDownT17.myOffset = 0
        Me.NumericUpDownT17.myP = 0
        Me.NumericUpDownT17.Name = "NumericUpDownT17"
        Me.NumericUpDownT17.ReadOnly = True
        Me.NumericUpDownT17.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT17.TabIndex = 1086
        Me.NumericUpDownT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT17.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(20, 170)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 16)
        Me.Label19.TabIndex = 1085
        Me.Label19.Tag = ""
        Me.Label19.Text = "PT3"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownT16
        '
        Me.NumericUpDownT16.AccessibleDescription = ""
        Me.NumericUpDownT16.AccessibleName = ""
        Me.NumericUpDownT16.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT16.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT16.InterceptArrowKeys = False
        Me.NumericUpDownT16.ItemsCP = New String() {"0=OFF", "1=Basso livello degasatore"}
        Me.NumericUpDownT16.Livello = 1
        Me.NumericUpDownT16.Location = New System.Drawing.Point(66, 142)
        Me.NumericUpDownT16.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT16.myB = 0
        Me.NumericUpDownT16.myDimValue = 1
        Me.NumericUpDownT16.myEnabled = False
        Me.NumericUpDownT16.myOffset = 0
        Me.NumericUpDownT16.myP = 0
        Me.NumericUpDownT16.Name = "NumericUpDownT16"
        Me.NumericUpDownT16.ReadOnly = True
        Me.NumericUpDownT16.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT16.TabIndex = 1084
        Me.NumericUpDownT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(20, 144)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.TabIndex = 1083
        Me.Label18.Tag = ""
        Me.Label18.Text = "PT2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownT15
        '
        Me.NumericUpDownT15.AccessibleDescription = ""
        Me.NumericUpDownT15.AccessibleName = ""
        Me.NumericUpDownT15.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT15.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT15.InterceptArrowKeys = False
        Me.NumericUpDownT15.ItemsCP = New String() {"0=OFF", "1=Alta pressione degasatore"}
        Me.NumericUpDownT15.Livello = 1
        Me.NumericUpDownT15.Location = New System.Drawing.Point(66, 116)
        Me.NumericUpDownT15.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT15.myB = 0
        Me.NumericUpDownT15.myDimValue = 1
        Me.NumericUpDownT15.myEnabled = False
        Me.NumericUpDownT15.myOffset = 0
        Me.NumericUpDownT15.myP = 0
        Me.NumericUpDownT15.Name = "NumericUpDownT15"
        Me.NumericUpDownT15.ReadOnly = True
        Me.NumericUpDownT15.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT15.TabIndex = 1082
        Me.NumericUpDownT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT15.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label671
        '
        Me.Label671.AutoEllipsis = True
        Me.Label671.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label671.ForeColor = System.Drawing.Color.Black
        Me.Label671.Location = New System.Drawing.Point(20, 118)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(40, 16)
        Me.Label671.TabIndex = 1081
        Me.Label671.Tag = ""
        Me.Label671.Text = "PT1"
        Me.Label671.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownT13
        '
        Me.NumericUpDownT13.AccessibleDescription = ""
        Me.NumericUpDownT13.AccessibleName = ""
        Me.NumericUpDownT13.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT13.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT13.InterceptArrowKeys = False
        Me.NumericUpDownT13.ItemsCP = New String() {"0=OFF", "1=Livello degasatore"}
        Me.NumericUpDownT13.Livello = 1
        Me.NumericUpDownT13.Location = New System.Drawing.Point(66, 64)
        Me.NumericUpDownT13.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT13.myB = 0
        Me.NumericUpDownT13.myDimValue = 1
        Me.NumericUpDownT13.myEnabled = False
        Me.NumericUpDownT13.myOffset = 0
        Me.NumericUpDownT13.myP = 0
        Me.NumericUpDownT13.Name = "NumericUpDownT13"
        Me.NumericUpDownT13.ReadOnly = True
        Me.NumericUpDownT13.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT13.TabIndex = 1078
        Me.NumericUpDownT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(20, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 16)
        Me.Label16.TabIndex = 1077
        Me.Label16.Tag = ""
        Me.Label16.Text = "IC2"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownT32
        '
        Me.NumericUpDownT32.AccessibleDescription = ""
        Me.NumericUpDownT32.AccessibleName = ""
        Me.NumericUpDownT32.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT32.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT32.InterceptArrowKeys = False
        Me.NumericUpDownT32.ItemsCP = New String() {"0=OFF", "1=Pressione degasatore"}
        Me.NumericUpDownT32.Livello = 1
        Me.NumericUpDownT32.Location = New System.Drawing.Point(66, 38)
        Me.NumericUpDownT32.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT32.myB = 0
        Me.NumericUpDownT32.myDimValue = 1
        Me.NumericUpDownT32.myEnabled = False
        Me.NumericUpDownT32.myOffset = 0
        Me.NumericUpDownT32.myP = 0
        Me.NumericUpDownT32.Name = "NumericUpDownT32"
        Me.NumericUpDownT32.ReadOnly = True
        Me.NumericUpDownT32.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT32.TabIndex = 1076
        Me.NumericUpDownT32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT32.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label666
        '
        Me.Label666.AutoEllipsis = True
        Me.Label666.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label666.ForeColor = System.Drawing.Color.Black
        Me.Label666.Location = New System.Drawing.Point(20, 40)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(40, 16)
        Me.Label666.TabIndex = 917
        Me.Label666.Tag = ""
        Me.Label666.Text = "IC1"
        Me.Label666.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage_Uscite
        '
        Me.TabPage_Uscite.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_Uscite.Controls.Add(Me.NumericUpDownT34)
        Me.TabPage_Uscite.Controls.Add(Me.NumericUpDownT33)
        Me.TabPage_Uscite.Controls.Add(Me.NumericUpDownT31)
        Me.TabPage_Uscite.Controls.Add(Me.NumericUpDownT30)
        Me.TabPage_Uscite.Controls.Add(Me.NumericUpDownT29)
        Me.TabPage_Uscite.Controls.Add(Me.NumericUpDownT28)
        Me.TabPage_Uscite.Controls.Add(Me.NumericUpDownT27)
        Me.TabPage_Uscite.Controls.Add(Me.NumericUpDownT26)
        Me.TabPage_Uscite.Controls.Add(Me.NumericUpDownT25)
        Me.TabPage_Uscite.Controls.Add(Me.Label735)
        Me.TabPage_Uscite.Controls.Add(Me.Label736)
        Me.TabPage_Uscite.Controls.Add(Me.Label737)
        Me.TabPage_Uscite.Controls.Add(Me.Label738)
        Me.TabPage_Uscite.Controls.Add(Me.Label739)
        Me.TabPage_Uscite.Controls.Add(Me.Label740)
        Me.TabPage_Uscite.Controls.Add(Me.Label741)
        Me.TabPage_Uscite.Controls.Add(Me.Label742)
        Me.TabPage_Uscite.Controls.Add(Me.Label743)
        Me.TabPage_Uscite.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_Uscite.Name = "TabPage_Uscite"
        Me.TabPage_Uscite.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_Uscite.TabIndex = 4
        Me.TabPage_Uscite.Text = "USCITE"
        '
        'NumericUpDownT34
        '
        Me.NumericUpDownT34.AccessibleDescription = ""
        Me.NumericUpDownT34.AccessibleName = ""
        Me.NumericUpDownT34.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT34.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT34.InterceptArrowKeys = False
        Me.NumericUpDownT34.ItemsCP = New String() {"0=OFF", "1=Allarme generale"}
        Me.NumericUpDownT34.Livello = 1
        Me.NumericUpDownT34.Location = New System.Drawing.Point(66, 246)
        Me.NumericUpDownT34.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT34.myB = 0
        Me.NumericUpDownT34.myDimValue = 1
        Me.NumericUpDownT34.myEnabled = False
        Me.NumericUpDownT34.myOffset = 0
        Me.NumericUpDownT34.myP = 0
        Me.NumericUpDownT34.Name = "NumericUpDownT34"
        Me.NumericUpDownT34.ReadOnly = True
        Me.NumericUpDownT34.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT34.TabIndex = 1097
        Me.NumericUpDownT34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT34.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT33
        '
        Me.NumericUpDownT33.AccessibleDescription = ""
        Me.NumericUpDownT33.AccessibleName = ""
        Me.NumericUpDownT33.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT33.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT33.InterceptArrowKeys = False
        Me.NumericUpDownT33.ItemsCP = New String() {"0=OFF", "1=Segnalazione acqustica"}
        Me.NumericUpDownT33.Livello = 1
        Me.NumericUpDownT33.Location = New System.Drawing.Point(66, 220)
        Me.NumericUpDownT33.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT33.myB = 0
        Me.NumericUpDownT33.myDimValue = 1
        Me.NumericUpDownT33.myEnabled = False
        Me.NumericUpDownT33.myOffset = 0
        Me.NumericUpDownT33.myP = 0
        Me.NumericUpDownT33.Name = "NumericUpDownT33"
        Me.NumericUpDownT33.ReadOnly = True
        Me.NumericUpDownT33.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT33.TabIndex = 1096
        Me.NumericUpDownT33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT33.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT31
        '
        Me.NumericUpDownT31.AccessibleDescription = ""
        Me.NumericUpDownT31.AccessibleName = ""
        Me.NumericUpDownT31.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT31.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT31.InterceptArrowKeys = False
        Me.NumericUpDownT31.ItemsCP = New String() {"0=OFF", "1=Valvola scarico acqua"}
        Me.NumericUpDownT31.Livello = 1
        Me.NumericUpDownT31.Location = New System.Drawing.Point(66, 194)
        Me.NumericUpDownT31.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT31.myB = 0
        Me.NumericUpDownT31.myDimValue = 1
        Me.NumericUpDownT31.myEnabled = False
        Me.NumericUpDownT31.myOffset = 0
        Me.NumericUpDownT31.myP = 0
        Me.NumericUpDownT31.Name = "NumericUpDownT31"
        Me.NumericUpDownT31.ReadOnly = True
        Me.NumericUpDownT31.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT31.TabIndex = 1095
        Me.NumericUpDownT31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT31.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT30
        '
        Me.NumericUpDownT30.AccessibleDescription = ""
        Me.NumericUpDownT30.AccessibleName = ""
        Me.NumericUpDownT30.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT30.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT30.InterceptArrowKeys = False
        Me.NumericUpDownT30.ItemsCP = New String() {"0=OFF", "1=Valvola/pompa carico acqua torretta"}
        Me.NumericUpDownT30.Livello = 1
        Me.NumericUpDownT30.Location = New System.Drawing.Point(66, 168)
        Me.NumericUpDownT30.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT30.myB = 0
        Me.NumericUpDownT30.myDimValue = 1
        Me.NumericUpDownT30.myEnabled = False
        Me.NumericUpDownT30.myOffset = 0
        Me.NumericUpDownT30.myP = 0
        Me.NumericUpDownT30.Name = "NumericUpDownT30"
        Me.NumericUpDownT30.ReadOnly = True
        Me.NumericUpDownT30.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT30.TabIndex = 1094
        Me.NumericUpDownT30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT30.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT29
        '
        Me.NumericUpDownT29.AccessibleDescription = ""
        Me.NumericUpDownT29.AccessibleName = ""
        Me.NumericUpDownT29.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT29.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT29.InterceptArrowKeys = False
        Me.NumericUpDownT29.ItemsCP = New String() {"0=OFF", "1=Valvola vapore inferiore degasatore"}
        Me.NumericUpDownT29.Livello = 1
        Me.NumericUpDownT29.Location = New System.Drawing.Point(66, 142)
        Me.NumericUpDownT29.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT29.myB = 0
        Me.NumericUpDownT29.myDimValue = 1
        Me.NumericUpDownT29.myEnabled = False
        Me.NumericUpDownT29.myOffset = 0
        Me.NumericUpDownT29.myP = 0
        Me.NumericUpDownT29.Name = "NumericUpDownT29"
        Me.NumericUpDownT29.ReadOnly = True
        Me.NumericUpDownT29.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT29.TabIndex = 1093
        Me.NumericUpDownT29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
