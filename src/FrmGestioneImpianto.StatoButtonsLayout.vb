Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Threading
Imports System.IO
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Data.SqlServerCe

Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestioneImpianto))
        '
        'B_Restart
        '
        Me.B_Restart.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Restart.UseVisualStyleBackColor = False
        '
        'ButtonSF
        '
        Me.ButtonSF.AutoEllipsis = True
        Me.ButtonSF.BackColor = System.Drawing.Color.White
        Me.ButtonSF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonSF.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSF.ForeColor = System.Drawing.Color.Black
        Me.ButtonSF.Image = CType(resources.GetObject("ButtonSF.Image"), System.Drawing.Image)
        Me.ButtonSF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonSF.Location = New System.Drawing.Point(431, 7)
        Me.ButtonSF.Name = "ButtonSF"
        Me.ButtonSF.Size = New System.Drawing.Size(95, 27)
        Me.ButtonSF.TabIndex = 645
        Me.ButtonSF.Tag = "143"
        Me.ButtonSF.Text = "Salva File"
        Me.ButtonSF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSF.UseVisualStyleBackColor = False
        '
        'ButtonM
        '
        Me.ButtonM.AutoEllipsis = True
        Me.ButtonM.BackColor = System.Drawing.Color.White
        Me.ButtonM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonM.Image = CType(resources.GetObject("ButtonM.Image"), System.Drawing.Image)
        Me.ButtonM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonM.Location = New System.Drawing.Point(4, 7)
        Me.ButtonM.Name = "ButtonM"
        Me.ButtonM.Size = New System.Drawing.Size(95, 27)
        Me.ButtonM.TabIndex = 598
        Me.ButtonM.Tag = "6"
        Me.ButtonM.Text = "MODIFICA"
        Me.ButtonM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonM.UseVisualStyleBackColor = False
        '
        'ButtonOF
        '
        Me.ButtonOF.AutoEllipsis = True
        Me.ButtonOF.BackColor = System.Drawing.Color.White
        Me.ButtonOF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonOF.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOF.ForeColor = System.Drawing.Color.Black
        Me.ButtonOF.Image = CType(resources.GetObject("ButtonOF.Image"), System.Drawing.Image)
        Me.ButtonOF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonOF.Location = New System.Drawing.Point(329, 7)
        Me.ButtonOF.Name = "ButtonOF"
        Me.ButtonOF.Size = New System.Drawing.Size(95, 27)
        Me.ButtonOF.TabIndex = 644
        Me.ButtonOF.Tag = "142"
        Me.ButtonOF.Text = "Open File"
        Me.ButtonOF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonOF.UseVisualStyleBackColor = False
        '
        'ButtonL
        '
        Me.ButtonL.AutoEllipsis = True
        Me.ButtonL.BackColor = System.Drawing.Color.White
        Me.ButtonL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonL.Image = CType(resources.GetObject("ButtonL.Image"), System.Drawing.Image)
        Me.ButtonL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonL.Location = New System.Drawing.Point(671, 7)
        Me.ButtonL.Name = "ButtonL"
        Me.ButtonL.Size = New System.Drawing.Size(95, 27)
        Me.ButtonL.TabIndex = 596
        Me.ButtonL.Tag = "9"
        Me.ButtonL.Text = "LEGGI"
        Me.ButtonL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonL.UseVisualStyleBackColor = False
        '
        'ButtonI
        '
        Me.ButtonI.AutoEllipsis = True
        Me.ButtonI.BackColor = System.Drawing.Color.White
        Me.ButtonI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonI.Image = CType(resources.GetObject("ButtonI.Image"), System.Drawing.Image)
        Me.ButtonI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonI.Location = New System.Drawing.Point(772, 7)
        Me.ButtonI.Name = "ButtonI"
        Me.ButtonI.Size = New System.Drawing.Size(95, 27)
        Me.ButtonI.TabIndex = 597
        Me.ButtonI.Tag = "10"
        Me.ButtonI.Text = "INVIA"
        Me.ButtonI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonI.UseVisualStyleBackColor = False
        '
        'Button_Monitor
        '
        Me.Button_Monitor.AutoEllipsis = True
        Me.Button_Monitor.BackColor = System.Drawing.Color.White
        Me.Button_Monitor.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Monitor.Image = CType(resources.GetObject("Button_Monitor.Image"), System.Drawing.Image)
        Me.Button_Monitor.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Monitor.Location = New System.Drawing.Point(873, 7)
        Me.Button_Monitor.Name = "Button_Monitor"
        Me.Button_Monitor.Size = New System.Drawing.Size(95, 27)
        Me.Button_Monitor.TabIndex = 623
        Me.Button_Monitor.Tag = "11"
        Me.Button_Monitor.Text = "MONITOR"
        Me.Button_Monitor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Monitor.UseVisualStyleBackColor = False
        '
        'ButtonA
        '
        Me.ButtonA.AutoEllipsis = True
        Me.ButtonA.BackColor = System.Drawing.Color.White
        Me.ButtonA.Enabled = False
        Me.ButtonA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA.Image = CType(resources.GetObject("ButtonA.Image"), System.Drawing.Image)
        Me.ButtonA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonA.Location = New System.Drawing.Point(105, 7)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(95, 27)
        Me.ButtonA.TabIndex = 599
        Me.ButtonA.Tag = "7"
        Me.ButtonA.Text = "ANNULLA"
        Me.ButtonA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonA.UseVisualStyleBackColor = False
        '
        'LabelM
        '
        Me.LabelM.BackColor = System.Drawing.Color.Lime
        Me.LabelM.Location = New System.Drawing.Point(868, 2)
        Me.LabelM.Name = "LabelM"
        Me.LabelM.Size = New System.Drawing.Size(105, 37)
        Me.LabelM.TabIndex = 622
        Me.LabelM.Visible = False
        '
        'ButtonS
        '
        Me.ButtonS.AutoEllipsis = True
        Me.ButtonS.BackColor = System.Drawing.Color.White
        Me.ButtonS.Enabled = False
        Me.ButtonS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonS.Image = CType(resources.GetObject("ButtonS.Image"), System.Drawing.Image)
        Me.ButtonS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonS.Location = New System.Drawing.Point(206, 7)
        Me.ButtonS.Name = "ButtonS"
        Me.ButtonS.Size = New System.Drawing.Size(95, 27)
        Me.ButtonS.TabIndex = 615
        Me.ButtonS.Tag = "8"
        Me.ButtonS.Text = "SALVA"
        Me.ButtonS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonS.UseVisualStyleBackColor = False
        '
        'GroupBoxS
        '
        Me.GroupBoxS.Controls.Add(Me.GroupBox9)
        Me.GroupBoxS.Controls.Add(Me.GroupBox6)
        Me.GroupBoxS.Controls.Add(Me.GroupBox5)
        Me.GroupBoxS.Controls.Add(Me.GB_R)
        Me.GroupBoxS.Controls.Add(Me.Button_Funz_RUN)
        Me.GroupBoxS.Controls.Add(Me.Button_Funz_OFF)
        Me.GroupBoxS.Controls.Add(Me.Label_RunOff)
        Me.GroupBoxS.Controls.Add(Me.Label_Funz)
        Me.GroupBoxS.Controls.Add(Me.Label23)
        Me.GroupBoxS.Controls.Add(Me.Label15)
        Me.GroupBoxS.Controls.Add(Me.Label_TE)
        Me.GroupBoxS.Controls.Add(Me.Label5)
        Me.GroupBoxS.Controls.Add(Me.GB_I)
        Me.GroupBoxS.Controls.Add(Me.GB_U)
        Me.GroupBoxS.Controls.Add(Me.GB_G)
        Me.GroupBoxS.Controls.Add(Me.Label_DO)
        Me.GroupBoxS.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxS.Name = "GroupBoxS"
        Me.GroupBoxS.Size = New System.Drawing.Size(994, 515)
        Me.GroupBoxS.TabIndex = 632
        Me.GroupBoxS.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label69)
        Me.GroupBox9.Controls.Add(Me.Label_St)
        Me.GroupBox9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(465, 470)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(159, 38)
        Me.GroupBox9.TabIndex = 645
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = ""
        '
        'Label69
        '
        Me.Label69.AutoEllipsis = True
        Me.Label69.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(6, 17)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(80, 12)
        Me.Label69.TabIndex = 622
        Me.Label69.Tag = "137"
        Me.Label69.Text = "STAGIONE"
        '
        'Label_St
        '
        Me.Label_St.AutoEllipsis = True
        Me.Label_St.BackColor = System.Drawing.Color.White
        Me.Label_St.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_St.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_St.ForeColor = System.Drawing.Color.Black
        Me.Label_St.Location = New System.Drawing.Point(86, 14)
        Me.Label_St.Name = "Label_St"
        Me.Label_St.Size = New System.Drawing.Size(62, 18)
        Me.Label_St.TabIndex = 616
        Me.Label_St.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label75)
        Me.GroupBox6.Controls.Add(Me.Label91)
        Me.GroupBox6.Controls.Add(Me.Label_P3)
        Me.GroupBox6.Controls.Add(Me.Label89)
        Me.GroupBox6.Controls.Add(Me.Label_P2)
        Me.GroupBox6.Controls.Add(Me.Label74)
        Me.GroupBox6.Controls.Add(Me.Label_P1)
        Me.GroupBox6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(8, 470)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(451, 38)
        Me.GroupBox6.TabIndex = 644
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = ""
        '
        'Label75
        '
        Me.Label75.AutoEllipsis = True
        Me.Label75.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(9, 17)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(147, 12)
        Me.Label75.TabIndex = 622
        Me.Label75.Tag = "51"
        Me.Label75.Text = "PROGRAMMI ORARI"
        '
        'Label91
        '
        Me.Label91.AutoEllipsis = True
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(352, 17)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(19, 12)
        Me.Label91.TabIndex = 621
        Me.Label91.Text = "P3"
        '
        'Label_P3
        '
        Me.Label_P3.AutoEllipsis = True
        Me.Label_P3.BackColor = System.Drawing.Color.White
        Me.Label_P3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_P3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P3.ForeColor = System.Drawing.Color.Black
        Me.Label_P3.Location = New System.Drawing.Point(373, 14)
        Me.Label_P3.Name = "Label_P3"
        Me.Label_P3.Size = New System.Drawing.Size(62, 18)
        Me.Label_P3.TabIndex = 620
        Me.Label_P3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.AutoEllipsis = True
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(257, 17)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(19, 12)
        Me.Label89.TabIndex = 619
        Me.Label89.Text = "P2"
        '
        'Label_P2
        '
        Me.Label_P2.AutoEllipsis = True
        Me.Label_P2.BackColor = System.Drawing.Color.White
        Me.Label_P2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_P2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P2.ForeColor = System.Drawing.Color.Black
        Me.Label_P2.Location = New System.Drawing.Point(278, 14)
        Me.Label_P2.Name = "Label_P2"
        Me.Label_P2.Size = New System.Drawing.Size(62, 18)
        Me.Label_P2.TabIndex = 618
        Me.Label_P2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.AutoEllipsis = True
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(162, 17)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(19, 12)
        Me.Label74.TabIndex = 617
        Me.Label74.Text = "P1"
        '
        'Label_P1
        '
        Me.Label_P1.AutoEllipsis = True
        Me.Label_P1.BackColor = System.Drawing.Color.White
        Me.Label_P1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_P1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P1.ForeColor = System.Drawing.Color.Black
        Me.Label_P1.Location = New System.Drawing.Point(183, 14)
        Me.Label_P1.Name = "Label_P1"
        Me.Label_P1.Size = New System.Drawing.Size(62, 18)
        Me.Label_P1.TabIndex = 616
        Me.Label_P1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TA)
        Me.GroupBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(632, 295)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(353, 213)
        Me.GroupBox5.TabIndex = 643
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "133"
        Me.GroupBox5.Text = "ALLARMI IN CORSO"
        '
        'TA
        '
        Me.TA.BackColor = System.Drawing.Color.White
        Me.TA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TA.ForeColor = System.Drawing.Color.Red
        Me.TA.Location = New System.Drawing.Point(8, 17)
        Me.TA.Multiline = True
        Me.TA.Name = "TA"
        Me.TA.ReadOnly = True
        Me.TA.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TA.Size = New System.Drawing.Size(336, 188)
        Me.TA.TabIndex = 616
        '
        'GB_R
        '
        Me.GB_R.Controls.Add(Me.Label_H_OI)
        Me.GB_R.Controls.Add(Me.DTP_OI)
        Me.GB_R.Controls.Add(Me.CB_RAT)
        Me.GB_R.Controls.Add(Me.Label231)
        Me.GB_R.Location = New System.Drawing.Point(8, 226)
        Me.GB_R.Name = "GB_R"
        Me.GB_R.Size = New System.Drawing.Size(296, 65)
        Me.GB_R.TabIndex = 642
        Me.GB_R.TabStop = False
        '
        'Label_H_OI
        '
        Me.Label_H_OI.BackColor = System.Drawing.Color.Red
        Me.Label_H_OI.Location = New System.Drawing.Point(218, 30)
        Me.Label_H_OI.Name = "Label_H_OI"
        Me.Label_H_OI.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_OI.TabIndex = 955
        Me.Label_H_OI.Visible = False
        '
        'DTP_OI
        '
        Me.DTP_OI.CustomFormat = "HH:mm"
        Me.DTP_OI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_OI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_OI.Location = New System.Drawing.Point(216, 28)
        Me.DTP_OI.Name = "DTP_OI"
        Me.DTP_OI.ShowUpDown = True
        Me.DTP_OI.Size = New System.Drawing.Size(59, 21)
        Me.DTP_OI.TabIndex = 954
        Me.DTP_OI.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'CB_RAT
        '
        Me.CB_RAT.AutoEllipsis = True
        Me.CB_RAT.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_RAT.Location = New System.Drawing.Point(11, 30)
        Me.CB_RAT.Name = "CB_RAT"
        Me.CB_RAT.Size = New System.Drawing.Size(207, 17)
        Me.CB_RAT.TabIndex = 554
        Me.CB_RAT.Tag = "25"
        Me.CB_RAT.Text = "REGISTRAZIONE TEMPORIZZATA"
        Me.CB_RAT.UseVisualStyleBackColor = True
        '
        'Label231
        '
        Me.Label231.AutoEllipsis = True
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(215, 14)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(56, 12)
        Me.Label231.TabIndex = 556
        Me.Label231.Tag = "26"
        Me.Label231.Text = "Ore - Min."
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Funz_RUN
        '
        Me.Button_Funz_RUN.AutoEllipsis = True
        Me.Button_Funz_RUN.BackColor = System.Drawing.Color.White
        Me.Button_Funz_RUN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Funz_RUN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button_Funz_RUN.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Funz_RUN.Image = CType(resources.GetObject("Button_Funz_RUN.Image"), System.Drawing.Image)
        Me.Button_Funz_RUN.Location = New System.Drawing.Point(265, 18)
        Me.Button_Funz_RUN.Name = "Button_Funz_RUN"
        Me.Button_Funz_RUN.Size = New System.Drawing.Size(28, 26)
        Me.Button_Funz_RUN.TabIndex = 641
        Me.Button_Funz_RUN.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button_Funz_RUN, "RUN")
        Me.Button_Funz_RUN.UseVisualStyleBackColor = False
        '
        'Button_Funz_OFF
        '
        Me.Button_Funz_OFF.AutoEllipsis = True
        Me.Button_Funz_OFF.BackColor = System.Drawing.Color.White
        Me.Button_Funz_OFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Funz_OFF.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Funz_OFF.Image = CType(resources.GetObject("Button_Funz_OFF.Image"), System.Drawing.Image)
        Me.Button_Funz_OFF.Location = New System.Drawing.Point(231, 18)
        Me.Button_Funz_OFF.Name = "Button_Funz_OFF"
        Me.Button_Funz_OFF.Size = New System.Drawing.Size(28, 26)
        Me.Button_Funz_OFF.TabIndex = 640
        Me.Button_Funz_OFF.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button_Funz_OFF, "OFF")
        Me.Button_Funz_OFF.UseVisualStyleBackColor = False
        '
        'Label_RunOff
        '
        Me.Label_RunOff.AutoEllipsis = True
        Me.Label_RunOff.BackColor = System.Drawing.Color.Gold
        Me.Label_RunOff.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RunOff.ForeColor = System.Drawing.Color.Black
        Me.Label_RunOff.Location = New System.Drawing.Point(227, 15)
        Me.Label_RunOff.Name = "Label_RunOff"
        Me.Label_RunOff.Size = New System.Drawing.Size(71, 32)
        Me.Label_RunOff.TabIndex = 639
        Me.Label_RunOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Funz
        '
        Me.Label_Funz.AutoEllipsis = True
        Me.Label_Funz.BackColor = System.Drawing.Color.White
        Me.Label_Funz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Funz.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Funz.ForeColor = System.Drawing.Color.Black
        Me.Label_Funz.Location = New System.Drawing.Point(154, 22)
        Me.Label_Funz.Name = "Label_Funz"
        Me.Label_Funz.Size = New System.Drawing.Size(68, 18)
        Me.Label_Funz.TabIndex = 634
        Me.Label_Funz.Text = "OFF"
        Me.Label_Funz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(15, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(137, 13)
        Me.Label23.TabIndex = 627
        Me.Label23.Tag = "12"
        Me.Label23.Text = "FUNZIONAMENTO"
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(733, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 13)
        Me.Label15.TabIndex = 631
        Me.Label15.Tag = "14"
        Me.Label15.Text = "DATA / ORA"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_TE
        '
        Me.Label_TE.BackColor = System.Drawing.Color.White
        Me.Label_TE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_TE.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TE.Location = New System.Drawing.Point(615, 22)
        Me.Label_TE.Name = "Label_TE"
        Me.Label_TE.Size = New System.Drawing.Size(100, 19)
        Me.Label_TE.TabIndex = 602
        Me.Label_TE.Text = " "
        Me.Label_TE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(432, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(181, 13)
        Me.Label5.TabIndex = 603
        Me.Label5.Tag = "13"
        Me.Label5.Text = "TEMPERATURA ESTERNA (°C)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GB_I
        '
        Me.GB_I.Controls.Add(Me.NUD_OFFSET_NTC)
        Me.GB_I.Controls.Add(Me.NUD_OFFSET_PT3)
        Me.GB_I.Controls.Add(Me.NUD_OFFSET_PT2)
        Me.GB_I.Controls.Add(Me.Label46)
        Me.GB_I.Controls.Add(Me.NUD_OFFSET_PT1)
        Me.GB_I.Controls.Add(Me.Label14)
        Me.GB_I.Controls.Add(Me.P_RB1)
        Me.GB_I.Controls.Add(Me.TB_UM1)
        Me.GB_I.Controls.Add(Me.TB_UM2)
        Me.GB_I.Controls.Add(Me.TB_UM3)
        Me.GB_I.Controls.Add(Me.TB_UM4)
        Me.GB_I.Controls.Add(Me.P_RB5)
        Me.GB_I.Controls.Add(Me.P_RB4)
        Me.GB_I.Controls.Add(Me.P_RB3)
        Me.GB_I.Controls.Add(Me.P_RB2)
        Me.GB_I.Controls.Add(Me.Label6)
        Me.GB_I.Controls.Add(Me.TB_Descr_In_PT2)
        Me.GB_I.Controls.Add(Me.TB_Descr_In_PT3)
        Me.GB_I.Controls.Add(Me.TB_Descr_In_NTC)
        Me.GB_I.Controls.Add(Me.Label7)
        Me.GB_I.Controls.Add(Me.TB_Descr_In_PT1)
        Me.GB_I.Controls.Add(Me.L_V_I1)
        Me.GB_I.Controls.Add(Me.L_V_I2)
        Me.GB_I.Controls.Add(Me.Label8)
        Me.GB_I.Controls.Add(Me.L_V_I3)
        Me.GB_I.Controls.Add(Me.L_V_I4)
        Me.GB_I.Controls.Add(Me.Label9)
        Me.GB_I.Controls.Add(Me.Label10)
        Me.GB_I.Controls.Add(Me.Label11)
        Me.GB_I.Controls.Add(Me.Label18)
        Me.GB_I.Controls.Add(Me.TB_Descr_In_0_10V)
        Me.GB_I.Controls.Add(Me.TB_Descr_In_4_20mA)
        Me.GB_I.Controls.Add(Me.L_V_I5)
        Me.GB_I.Controls.Add(Me.L_V_I6)
        Me.GB_I.Controls.Add(Me.TB_UM5)
        Me.GB_I.Controls.Add(Me.TB_UM6)
        Me.GB_I.Controls.Add(Me.Label35)
        Me.GB_I.Controls.Add(Me.Label36)
        Me.GB_I.Controls.Add(Me.NUD1_MIN)
        Me.GB_I.Controls.Add(Me.NUD1_MAX)
        Me.GB_I.Controls.Add(Me.NUD2_MIN)
        Me.GB_I.Controls.Add(Me.NUD2_MAX)
        Me.GB_I.Controls.Add(Me.Label37)
        Me.GB_I.Controls.Add(Me.Label38)
        Me.GB_I.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_I.Location = New System.Drawing.Point(8, 295)
        Me.GB_I.Name = "GB_I"
        Me.GB_I.Size = New System.Drawing.Size(616, 175)
        Me.GB_I.TabIndex = 612
        Me.GB_I.TabStop = False
        Me.GB_I.Tag = "36"
        Me.GB_I.Text = "INGRESSI"
        '
        'NUD_OFFSET_NTC
        '
        Me.NUD_OFFSET_NTC.BackColor = System.Drawing.Color.White
        Me.NUD_OFFSET_NTC.DecimalPlaces = 1
        Me.NUD_OFFSET_NTC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OFFSET_NTC.ForeColor = System.Drawing.Color.Black
        Me.NUD_OFFSET_NTC.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OFFSET_NTC.Location = New System.Drawing.Point(347, 101)
        Me.NUD_OFFSET_NTC.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_OFFSET_NTC.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD_OFFSET_NTC.Name = "NUD_OFFSET_NTC"
        Me.NUD_OFFSET_NTC.Size = New System.Drawing.Size(54, 18)
        Me.NUD_OFFSET_NTC.TabIndex = 615
        Me.NUD_OFFSET_NTC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OFFSET_NTC.Visible = False
        '
        'NUD_OFFSET_PT3
        '
        Me.NUD_OFFSET_PT3.BackColor = System.Drawing.Color.White
        Me.NUD_OFFSET_PT3.DecimalPlaces = 1
        Me.NUD_OFFSET_PT3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OFFSET_PT3.ForeColor = System.Drawing.Color.Black
        Me.NUD_OFFSET_PT3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OFFSET_PT3.Location = New System.Drawing.Point(347, 80)
        Me.NUD_OFFSET_PT3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_OFFSET_PT3.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD_OFFSET_PT3.Name = "NUD_OFFSET_PT3"
        Me.NUD_OFFSET_PT3.Size = New System.Drawing.Size(54, 18)
        Me.NUD_OFFSET_PT3.TabIndex = 614
        Me.NUD_OFFSET_PT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OFFSET_PT3.Visible = False
        '
        'NUD_OFFSET_PT2
        '
        Me.NUD_OFFSET_PT2.BackColor = System.Drawing.Color.White
        Me.NUD_OFFSET_PT2.DecimalPlaces = 1
        Me.NUD_OFFSET_PT2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OFFSET_PT2.ForeColor = System.Drawing.Color.Black
        Me.NUD_OFFSET_PT2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OFFSET_PT2.Location = New System.Drawing.Point(347, 59)
        Me.NUD_OFFSET_PT2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_OFFSET_PT2.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD_OFFSET_PT2.Name = "NUD_OFFSET_PT2"
        Me.NUD_OFFSET_PT2.Size = New System.Drawing.Size(54, 18)
        Me.NUD_OFFSET_PT2.TabIndex = 613
        Me.NUD_OFFSET_PT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OFFSET_PT2.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(343, 23)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(59, 13)
        Me.Label46.TabIndex = 612
        Me.Label46.Tag = "40"
        Me.Label46.Text = "OFFSET"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_OFFSET_PT1
        '
        Me.NUD_OFFSET_PT1.BackColor = System.Drawing.Color.White
        Me.NUD_OFFSET_PT1.DecimalPlaces = 1
        Me.NUD_OFFSET_PT1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OFFSET_PT1.ForeColor = System.Drawing.Color.Black
        Me.NUD_OFFSET_PT1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OFFSET_PT1.Location = New System.Drawing.Point(347, 38)
        Me.NUD_OFFSET_PT1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_OFFSET_PT1.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD_OFFSET_PT1.Name = "NUD_OFFSET_PT1"
        Me.NUD_OFFSET_PT1.Size = New System.Drawing.Size(54, 18)
        Me.NUD_OFFSET_PT1.TabIndex = 611
        Me.NUD_OFFSET_PT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OFFSET_PT1.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(232, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 13)
        Me.Label14.TabIndex = 610
        Me.Label14.Tag = "38"
        Me.Label14.Text = "A  /  D"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P_RB1
        '
        Me.P_RB1.Controls.Add(Me.RB_I1_A)
        Me.P_RB1.Controls.Add(Me.RB_I1_D)
        Me.P_RB1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_RB1.Location = New System.Drawing.Point(233, 38)
        Me.P_RB1.Name = "P_RB1"
        Me.P_RB1.Size = New System.Drawing.Size(39, 17)
        Me.P_RB1.TabIndex = 604
        '
        'RB_I1_A
        '
        Me.RB_I1_A.AutoSize = True
        Me.RB_I1_A.Location = New System.Drawing.Point(3, 2)
        Me.RB_I1_A.Name = "RB_I1_A"
        Me.RB_I1_A.Size = New System.Drawing.Size(14, 13)
        Me.RB_I1_A.TabIndex = 596
        Me.RB_I1_A.UseVisualStyleBackColor = True
        '
        'RB_I1_D
        '
        Me.RB_I1_D.AutoSize = True
        Me.RB_I1_D.Checked = True
        Me.RB_I1_D.Location = New System.Drawing.Point(23, 2)
        Me.RB_I1_D.Name = "RB_I1_D"
        Me.RB_I1_D.Size = New System.Drawing.Size(14, 13)
        Me.RB_I1_D.TabIndex = 578
        Me.RB_I1_D.TabStop = True
        Me.RB_I1_D.UseVisualStyleBackColor = True
        '
        'TB_UM1
        '
        Me.TB_UM1.BackColor = System.Drawing.Color.Lavender
        Me.TB_UM1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_UM1.ForeColor = System.Drawing.Color.Black
        Me.TB_UM1.Location = New System.Drawing.Point(408, 37)
        Me.TB_UM1.MaxLength = 10
        Me.TB_UM1.Name = "TB_UM1"
        Me.TB_UM1.ReadOnly = True
        Me.TB_UM1.Size = New System.Drawing.Size(79, 18)
        Me.TB_UM1.TabIndex = 602
        '
        'TB_UM2
        '
        Me.TB_UM2.BackColor = System.Drawing.Color.Lavender
        Me.TB_UM2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_UM2.ForeColor = System.Drawing.Color.Black
        Me.TB_UM2.Location = New System.Drawing.Point(408, 58)
        Me.TB_UM2.MaxLength = 10
        Me.TB_UM2.Name = "TB_UM2"
        Me.TB_UM2.ReadOnly = True
        Me.TB_UM2.Size = New System.Drawing.Size(79, 18)
        Me.TB_UM2.TabIndex = 603
        '
        'TB_UM3
        '
        Me.TB_UM3.BackColor = System.Drawing.Color.Lavender
        Me.TB_UM3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_UM3.ForeColor = System.Drawing.Color.Black
        Me.TB_UM3.Location = New System.Drawing.Point(408, 79)
        Me.TB_UM3.MaxLength = 10
        Me.TB_UM3.Name = "TB_UM3"
        Me.TB_UM3.ReadOnly = True
        Me.TB_UM3.Size = New System.Drawing.Size(79, 18)
        Me.TB_UM3.TabIndex = 600
        '
        'TB_UM4
        '
        Me.TB_UM4.BackColor = System.Drawing.Color.Lavender
        Me.TB_UM4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_UM4.ForeColor = System.Drawing.Color.Black
        Me.TB_UM4.Location = New System.Drawing.Point(408, 100)
        Me.TB_UM4.MaxLength = 10
        Me.TB_UM4.Name = "TB_UM4"
        Me.TB_UM4.ReadOnly = True
        Me.TB_UM4.Size = New System.Drawing.Size(79, 18)
        Me.TB_UM4.TabIndex = 601
        '
        'P_RB5
        '
        Me.P_RB5.Controls.Add(Me.RB_I5_A)
        Me.P_RB5.Controls.Add(Me.RB_I5_D)
        Me.P_RB5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_RB5.Location = New System.Drawing.Point(233, 122)
        Me.P_RB5.Name = "P_RB5"
        Me.P_RB5.Size = New System.Drawing.Size(39, 17)
        Me.P_RB5.TabIndex = 599
        '
        'RB_I5_A
        '
        Me.RB_I5_A.AutoSize = True
        Me.RB_I5_A.Location = New System.Drawing.Point(3, 2)
        Me.RB_I5_A.Name = "RB_I5_A"
        Me.RB_I5_A.Size = New System.Drawing.Size(14, 13)
        Me.RB_I5_A.TabIndex = 596
        Me.RB_I5_A.UseVisualStyleBackColor = True
        '
        'RB_I5_D
        '
        Me.RB_I5_D.AutoSize = True
        Me.RB_I5_D.Checked = True
        Me.RB_I5_D.Location = New System.Drawing.Point(23, 2)
        Me.RB_I5_D.Name = "RB_I5_D"
        Me.RB_I5_D.Size = New System.Drawing.Size(14, 13)
        Me.RB_I5_D.TabIndex = 578
        Me.RB_I5_D.TabStop = True
        Me.RB_I5_D.UseVisualStyleBackColor = True
        '
        'P_RB4
        '
        Me.P_RB4.Controls.Add(Me.RB_I4_A)
        Me.P_RB4.Controls.Add(Me.RB_I4_D)
        Me.P_RB4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_RB4.Location = New System.Drawing.Point(233, 101)
        Me.P_RB4.Name = "P_RB4"
        Me.P_RB4.Size = New System.Drawing.Size(39, 17)
        Me.P_RB4.TabIndex = 598
        '
        'RB_I4_A
        '
        Me.RB_I4_A.AutoSize = True
        Me.RB_I4_A.Location = New System.Drawing.Point(3, 2)
        Me.RB_I4_A.Name = "RB_I4_A"
        Me.RB_I4_A.Size = New System.Drawing.Size(14, 13)
        Me.RB_I4_A.TabIndex = 596
        Me.RB_I4_A.UseVisualStyleBackColor = True
        '
        'RB_I4_D
        '
        Me.RB_I4_D.AutoSize = True
        Me.RB_I4_D.Checked = True
        Me.RB_I4_D.Location = New System.Drawing.Point(23, 2)
        Me.RB_I4_D.Name = "RB_I4_D"
        Me.RB_I4_D.Size = New System.Drawing.Size(14, 13)
        Me.RB_I4_D.TabIndex = 578
        Me.RB_I4_D.TabStop = True
        Me.RB_I4_D.UseVisualStyleBackColor = True
        '
        'P_RB3
        '
        Me.P_RB3.Controls.Add(Me.RB_I3_A)
        Me.P_RB3.Controls.Add(Me.RB_I3_D)
        Me.P_RB3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_RB3.Location = New System.Drawing.Point(233, 80)
        Me.P_RB3.Name = "P_RB3"
        Me.P_RB3.Size = New System.Drawing.Size(39, 17)
        Me.P_RB3.TabIndex = 597
        '
        'RB_I3_A
        '
        Me.RB_I3_A.AutoSize = True
        Me.RB_I3_A.Location = New System.Drawing.Point(3, 2)
        Me.RB_I3_A.Name = "RB_I3_A"
        Me.RB_I3_A.Size = New System.Drawing.Size(14, 13)
        Me.RB_I3_A.TabIndex = 596
        Me.RB_I3_A.UseVisualStyleBackColor = True
        '
        'RB_I3_D
        '
        Me.RB_I3_D.AutoSize = True
        Me.RB_I3_D.Checked = True
        Me.RB_I3_D.Location = New System.Drawing.Point(23, 2)
        Me.RB_I3_D.Name = "RB_I3_D"
        Me.RB_I3_D.Size = New System.Drawing.Size(14, 13)
        Me.RB_I3_D.TabIndex = 578
        Me.RB_I3_D.TabStop = True
        Me.RB_I3_D.UseVisualStyleBackColor = True
        '
        'P_RB2
        '
        Me.P_RB2.Controls.Add(Me.RB_I2_A)
        Me.P_RB2.Controls.Add(Me.RB_I2_D)
        Me.P_RB2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P_RB2.Location = New System.Drawing.Point(233, 59)
        Me.P_RB2.Name = "P_RB2"
        Me.P_RB2.Size = New System.Drawing.Size(39, 17)
        Me.P_RB2.TabIndex = 597
        '
        'RB_I2_A
        '
        Me.RB_I2_A.AutoSize = True
        Me.RB_I2_A.Location = New System.Drawing.Point(3, 2)
        Me.RB_I2_A.Name = "RB_I2_A"
        Me.RB_I2_A.Size = New System.Drawing.Size(14, 13)
        Me.RB_I2_A.TabIndex = 596
        Me.RB_I2_A.UseVisualStyleBackColor = True
        '
        'RB_I2_D
        '
        Me.RB_I2_D.AutoSize = True
        Me.RB_I2_D.Checked = True
        Me.RB_I2_D.Location = New System.Drawing.Point(23, 2)
        Me.RB_I2_D.Name = "RB_I2_D"
        Me.RB_I2_D.Size = New System.Drawing.Size(14, 13)
        Me.RB_I2_D.TabIndex = 578
        Me.RB_I2_D.TabStop = True
        Me.RB_I2_D.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 301
        Me.Label6.Text = "PT1/DGT1"
        '
        'TB_Descr_In_PT2
        '
        Me.TB_Descr_In_PT2.BackColor = System.Drawing.Color.Lavender
        Me.TB_Descr_In_PT2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Descr_In_PT2.ForeColor = System.Drawing.Color.Black
        Me.TB_Descr_In_PT2.Location = New System.Drawing.Point(94, 58)
        Me.TB_Descr_In_PT2.MaxLength = 14
        Me.TB_Descr_In_PT2.Name = "TB_Descr_In_PT2"
        Me.TB_Descr_In_PT2.ReadOnly = True
        Me.TB_Descr_In_PT2.Size = New System.Drawing.Size(133, 18)
        Me.TB_Descr_In_PT2.TabIndex = 327
        '
        'TB_Descr_In_PT3
        '
        Me.TB_Descr_In_PT3.BackColor = System.Drawing.Color.Lavender
        Me.TB_Descr_In_PT3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Descr_In_PT3.ForeColor = System.Drawing.Color.Black
        Me.TB_Descr_In_PT3.Location = New System.Drawing.Point(94, 79)
        Me.TB_Descr_In_PT3.MaxLength = 14
        Me.TB_Descr_In_PT3.Name = "TB_Descr_In_PT3"
        Me.TB_Descr_In_PT3.ReadOnly = True
        Me.TB_Descr_In_PT3.Size = New System.Drawing.Size(133, 18)
        Me.TB_Descr_In_PT3.TabIndex = 328
        '
        'TB_Descr_In_NTC
        '
        Me.TB_Descr_In_NTC.BackColor = System.Drawing.Color.Lavender
        Me.TB_Descr_In_NTC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Descr_In_NTC.ForeColor = System.Drawing.Color.Black
        Me.TB_Descr_In_NTC.Location = New System.Drawing.Point(94, 100)
        Me.TB_Descr_In_NTC.MaxLength = 14
        Me.TB_Descr_In_NTC.Name = "TB_Descr_In_NTC"
        Me.TB_Descr_In_NTC.ReadOnly = True
        Me.TB_Descr_In_NTC.Size = New System.Drawing.Size(133, 18)
        Me.TB_Descr_In_NTC.TabIndex = 329
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 397
        Me.Label7.Text = "PT2/DGT2"
        '
        'TB_Descr_In_PT1
        '
        Me.TB_Descr_In_PT1.BackColor = System.Drawing.Color.Lavender
        Me.TB_Descr_In_PT1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Descr_In_PT1.ForeColor = System.Drawing.Color.Black
        Me.TB_Descr_In_PT1.Location = New System.Drawing.Point(94, 37)
        Me.TB_Descr_In_PT1.MaxLength = 14
        Me.TB_Descr_In_PT1.Name = "TB_Descr_In_PT1"
        Me.TB_Descr_In_PT1.ReadOnly = True
        Me.TB_Descr_In_PT1.Size = New System.Drawing.Size(133, 18)
        Me.TB_Descr_In_PT1.TabIndex = 326
        '
        'L_V_I1
        '
        Me.L_V_I1.AutoEllipsis = True
        Me.L_V_I1.BackColor = System.Drawing.Color.White
        Me.L_V_I1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_V_I1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_V_I1.ForeColor = System.Drawing.Color.Black
        Me.L_V_I1.Location = New System.Drawing.Point(278, 37)
        Me.L_V_I1.Name = "L_V_I1"
        Me.L_V_I1.Size = New System.Drawing.Size(62, 18)
        Me.L_V_I1.TabIndex = 305
        Me.L_V_I1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_V_I2
        '
        Me.L_V_I2.AutoEllipsis = True
        Me.L_V_I2.BackColor = System.Drawing.Color.White
        Me.L_V_I2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_V_I2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_V_I2.ForeColor = System.Drawing.Color.Black
        Me.L_V_I2.Location = New System.Drawing.Point(278, 58)
        Me.L_V_I2.Name = "L_V_I2"
        Me.L_V_I2.Size = New System.Drawing.Size(62, 18)
        Me.L_V_I2.TabIndex = 306
        Me.L_V_I2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 13)
        Me.Label8.TabIndex = 398
        Me.Label8.Text = "PT3/DGT3"
        '
        'L_V_I3
        '
        Me.L_V_I3.AutoEllipsis = True
        Me.L_V_I3.BackColor = System.Drawing.Color.White
        Me.L_V_I3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_V_I3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_V_I3.ForeColor = System.Drawing.Color.Black
        Me.L_V_I3.Location = New System.Drawing.Point(278, 79)
        Me.L_V_I3.Name = "L_V_I3"
        Me.L_V_I3.Size = New System.Drawing.Size(62, 18)
        Me.L_V_I3.TabIndex = 307
    End Sub
End Class
