Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()

        Me.TP_Stato_Alm.Controls.Add(Me.LabelT569)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT566)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT567)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT564)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT565)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT562)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT563)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT558)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT559)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT500)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT499)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT556)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT557)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT554)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT555)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT544)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT545)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT542)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT543)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT142)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT144)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT139)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT140)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT137)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT138)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT135)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT136)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT132)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT134)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT118)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT120)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT503)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT513)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT514)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT515)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT516)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT517)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT518)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT519)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT520)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT521)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT522)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT523)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT524)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT525)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT501)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT502)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT490)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT491)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT492)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT493)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT401)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT402)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT403)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT404)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT398)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT399)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT396)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT397)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT394)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT395)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT318)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT319)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT306)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT307)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT304)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT305)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT302)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT303)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT301)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT300)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT297)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT295)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT277)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT278)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT279)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT280)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT281)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT282)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT283)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT284)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT285)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT286)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT287)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT288)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT289)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT290)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT291)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT292)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT293)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT294)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT276)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT259)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT260)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT261)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT262)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT263)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT264)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT265)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT266)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT267)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT268)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT269)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT270)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT271)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT272)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT273)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT274)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT275)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT258)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT249)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT250)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT251)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT252)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT253)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT254)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT255)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT256)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT84)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT85)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT86)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT87)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT58)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT59)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT60)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT61)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT62)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT63)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT64)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT65)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT66)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT67)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT68)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT69)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT70)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT71)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT72)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT73)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT74)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT75)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT76)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT77)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT78)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT79)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT80)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT81)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT82)
        Me.TP_Stato_Alm.Controls.Add(Me.LabelT83)
        Me.TP_Stato_Alm.Location = New System.Drawing.Point(4, 22)
        Me.TP_Stato_Alm.Name = "TP_Stato_Alm"
        Me.TP_Stato_Alm.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Stato_Alm.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Stato_Alm.TabIndex = 2
        Me.TP_Stato_Alm.Tag = "291"
        Me.TP_Stato_Alm.Text = "ALLARMI"
        'Label1063
        Me.Label1063.AutoEllipsis = True
        Me.Label1063.BackColor = System.Drawing.Color.Lavender
        Me.Label1063.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1063.ForeColor = System.Drawing.Color.Black
        Me.Label1063.Location = New System.Drawing.Point(759, 505)
        Me.Label1063.Name = "Label1063"
        Me.Label1063.Size = New System.Drawing.Size(270, 13)
        Me.Label1063.TabIndex = 1403
        Me.Label1063.Tag = "793"
        Me.Label1063.Text = "Allarme sensore livello vapore"
        Me.ToolTipPar.SetToolTip(Me.Label1063, "12.84")
        'Label1049
        Me.Label1049.AutoEllipsis = True
        Me.Label1049.BackColor = System.Drawing.Color.Lavender
        Me.Label1049.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1049.ForeColor = System.Drawing.Color.Black
        Me.Label1049.Location = New System.Drawing.Point(759, 488)
        Me.Label1049.Name = "Label1049"
        Me.Label1049.Size = New System.Drawing.Size(270, 13)
        Me.Label1049.TabIndex = 1398
        Me.Label1049.Tag = "792"
        Me.Label1049.Text = "Allarme sensore livello degasatore "
        Me.ToolTipPar.SetToolTip(Me.Label1049, "12.83")
        'Label1048
        Me.Label1048.AutoEllipsis = True
        Me.Label1048.BackColor = System.Drawing.Color.Lavender
        Me.Label1048.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1048.ForeColor = System.Drawing.Color.Black
        Me.Label1048.Location = New System.Drawing.Point(759, 469)
        Me.Label1048.Name = "Label1048"
        Me.Label1048.Size = New System.Drawing.Size(270, 13)
        Me.Label1048.TabIndex = 1395
        Me.Label1048.Tag = "791"
        Me.Label1048.Text = "Allarme basso livello degasatore "
        Me.ToolTipPar.SetToolTip(Me.Label1048, "12.82")
        'Label1047
        Me.Label1047.AutoEllipsis = True
        Me.Label1047.BackColor = System.Drawing.Color.Lavender
        Me.Label1047.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1047.ForeColor = System.Drawing.Color.Black
        Me.Label1047.Location = New System.Drawing.Point(759, 450)
        Me.Label1047.Name = "Label1047"
        Me.Label1047.Size = New System.Drawing.Size(270, 13)
        Me.Label1047.TabIndex = 1392
        Me.Label1047.Tag = "790"
        Me.Label1047.Text = "Preallarme basso livello degasatore "
        Me.ToolTipPar.SetToolTip(Me.Label1047, "12.81")
        'Label1046
        Me.Label1046.AutoEllipsis = True
        Me.Label1046.BackColor = System.Drawing.Color.Lavender
        Me.Label1046.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1046.ForeColor = System.Drawing.Color.Black
        Me.Label1046.Location = New System.Drawing.Point(759, 432)
        Me.Label1046.Name = "Label1046"
        Me.Label1046.Size = New System.Drawing.Size(270, 13)
        Me.Label1046.TabIndex = 1389
        Me.Label1046.Tag = "789"
        Me.Label1046.Text = "Guasto sensore gas pressione gas "
        Me.ToolTipPar.SetToolTip(Me.Label1046, "12.80")
        'Label1045
        Me.Label1045.AutoEllipsis = True
        Me.Label1045.BackColor = System.Drawing.Color.Lavender
        Me.Label1045.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1045.ForeColor = System.Drawing.Color.Black
        Me.Label1045.Location = New System.Drawing.Point(759, 414)
        Me.Label1045.Name = "Label1045"
        Me.Label1045.Size = New System.Drawing.Size(270, 13)
        Me.Label1045.TabIndex = 1386
        Me.Label1045.Tag = "788"
        Me.Label1045.Text = "Allarme alta pressione gas "
        Me.ToolTipPar.SetToolTip(Me.Label1045, "12.79")
        'Label1044
        Me.Label1044.AutoEllipsis = True
        Me.Label1044.BackColor = System.Drawing.Color.Lavender
        Me.Label1044.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1044.ForeColor = System.Drawing.Color.Black
        Me.Label1044.Location = New System.Drawing.Point(759, 396)
        Me.Label1044.Name = "Label1044"
        Me.Label1044.Size = New System.Drawing.Size(270, 13)
        Me.Label1044.TabIndex = 1383
        Me.Label1044.Tag = "787"
        Me.Label1044.Text = "Preallarme alta pressione gas "
        Me.ToolTipPar.SetToolTip(Me.Label1044, "12.78")
        'Label1043
        Me.Label1043.AutoEllipsis = True
        Me.Label1043.BackColor = System.Drawing.Color.Lavender
        Me.Label1043.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1043.ForeColor = System.Drawing.Color.Black
        Me.Label1043.Location = New System.Drawing.Point(759, 378)
        Me.Label1043.Name = "Label1043"
        Me.Label1043.Size = New System.Drawing.Size(270, 13)
        Me.Label1043.TabIndex = 1380
        Me.Label1043.Tag = "786"
        Me.Label1043.Text = "Allarme bassa pressione gas "
        Me.ToolTipPar.SetToolTip(Me.Label1043, "12.77")
        'Label1042
        Me.Label1042.AutoEllipsis = True
        Me.Label1042.BackColor = System.Drawing.Color.Lavender
        Me.Label1042.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1042.ForeColor = System.Drawing.Color.Black
        Me.Label1042.Location = New System.Drawing.Point(759, 360)
        Me.Label1042.Name = "Label1042"
        Me.Label1042.Size = New System.Drawing.Size(270, 13)
        Me.Label1042.TabIndex = 1377
        Me.Label1042.Tag = "785"
        Me.Label1042.Text = "Preallarme bassa pressione gas "
        Me.ToolTipPar.SetToolTip(Me.Label1042, "12.76")
        'Label1041
        Me.Label1041.AutoEllipsis = True
        Me.Label1041.BackColor = System.Drawing.Color.Lavender
        Me.Label1041.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1041.ForeColor = System.Drawing.Color.Black
        Me.Label1041.Location = New System.Drawing.Point(759, 342)
        Me.Label1041.Name = "Label1041"
        Me.Label1041.Size = New System.Drawing.Size(270, 13)
        Me.Label1041.TabIndex = 1374
        Me.Label1041.Tag = "784"
        Me.Label1041.Text = "Allarme sonda CO"
        Me.ToolTipPar.SetToolTip(Me.Label1041, "12.75")
        'Label1040
        Me.Label1040.AutoEllipsis = True
        Me.Label1040.BackColor = System.Drawing.Color.Lavender
        Me.Label1040.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1040.ForeColor = System.Drawing.Color.Black
        Me.Label1040.Location = New System.Drawing.Point(759, 324)
        Me.Label1040.Name = "Label1040"
        Me.Label1040.Size = New System.Drawing.Size(270, 13)
        Me.Label1040.TabIndex = 1372
        Me.Label1040.Tag = "783"
        Me.Label1040.Text = "Allarme setpoint remoto disabilitato"
        Me.ToolTipPar.SetToolTip(Me.Label1040, "12.74")
        'Label1039
        Me.Label1039.AutoEllipsis = True
        Me.Label1039.BackColor = System.Drawing.Color.Lavender
        Me.Label1039.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1039.ForeColor = System.Drawing.Color.Black
        Me.Label1039.Location = New System.Drawing.Point(759, 306)
        Me.Label1039.Name = "Label1039"
        Me.Label1039.Size = New System.Drawing.Size(270, 13)
        Me.Label1039.TabIndex = 1369
        Me.Label1039.Tag = "782"
        Me.Label1039.Text = "Allarme CO alto"
        Me.ToolTipPar.SetToolTip(Me.Label1039, "12.73")
        'Label1038
        Me.Label1038.AutoEllipsis = True
        Me.Label1038.BackColor = System.Drawing.Color.Lavender
        Me.Label1038.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1038.ForeColor = System.Drawing.Color.Black
        Me.Label1038.Location = New System.Drawing.Point(759, 288)
        Me.Label1038.Name = "Label1038"
        Me.Label1038.Size = New System.Drawing.Size(270, 13)
        Me.Label1038.TabIndex = 1366
        Me.Label1038.Tag = "781"
        Me.Label1038.Text = "Allarme ritorno valvola acqua"
        Me.ToolTipPar.SetToolTip(Me.Label1038, "12.72")
        'Label1024
        Me.Label1024.AutoEllipsis = True
        Me.Label1024.BackColor = System.Drawing.Color.Lavender
        Me.Label1024.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1024.ForeColor = System.Drawing.Color.Black
        Me.Label1024.Location = New System.Drawing.Point(759, 270)
        Me.Label1024.Name = "Label1024"
        Me.Label1024.Size = New System.Drawing.Size(270, 13)
        Me.Label1024.TabIndex = 1363
        Me.Label1024.Tag = "771"
        Me.Label1024.Text = "Allarme esenzione in scadenza"
        Me.ToolTipPar.SetToolTip(Me.Label1024, "12.71")
        'Label899
        Me.Label899.AutoEllipsis = True
        Me.Label899.BackColor = System.Drawing.Color.Lavender
        Me.Label899.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label899.ForeColor = System.Drawing.Color.Black
        Me.Label899.Location = New System.Drawing.Point(382, 432)
        Me.Label899.Name = "Label899"
        Me.Label899.Size = New System.Drawing.Size(270, 13)
        Me.Label899.TabIndex = 1304
        Me.Label899.Tag = ""
        Me.Label899.Text = "Tmass Modbus no communication"
        Me.ToolTipPar.SetToolTip(Me.Label899, "12.52")
        'Label1019
        Me.Label1019.AutoEllipsis = True
        Me.Label1019.BackColor = System.Drawing.Color.Lavender
        Me.Label1019.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1019.ForeColor = System.Drawing.Color.Black
        Me.Label1019.Location = New System.Drawing.Point(759, 252)
        Me.Label1019.Name = "Label1019"
        Me.Label1019.Size = New System.Drawing.Size(270, 13)
        Me.Label1019.TabIndex = 1360
        Me.Label1019.Tag = "770"
        Me.Label1019.Text = "Allarme finecorsa OFF valvola vapore"
        Me.ToolTipPar.SetToolTip(Me.Label1019, "12.70")
        'Label1018
        Me.Label1018.AutoEllipsis = True
        Me.Label1018.BackColor = System.Drawing.Color.Lavender
        Me.Label1018.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1018.ForeColor = System.Drawing.Color.Black
        Me.Label1018.Location = New System.Drawing.Point(759, 234)
        Me.Label1018.Name = "Label1018"
        Me.Label1018.Size = New System.Drawing.Size(270, 13)
        Me.Label1018.TabIndex = 1357
        Me.Label1018.Tag = "769"
        Me.Label1018.Text = "Allarme finecorsa ON valvola vapore"
        Me.ToolTipPar.SetToolTip(Me.Label1018, "12.69")
        'Label1013
        Me.Label1013.AutoEllipsis = True
        Me.Label1013.BackColor = System.Drawing.Color.Lavender
        Me.Label1013.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1013.ForeColor = System.Drawing.Color.Black
        Me.Label1013.Location = New System.Drawing.Point(759, 216)
        Me.Label1013.Name = "Label1013"
        Me.Label1013.Size = New System.Drawing.Size(270, 13)
        Me.Label1013.TabIndex = 1353
        Me.Label1013.Tag = "765"
        Me.Label1013.Text = "Allarme sensori antiesplosione"
        Me.ToolTipPar.SetToolTip(Me.Label1013, "12.68")
        'Label1012
        Me.Label1012.AutoEllipsis = True
        Me.Label1012.BackColor = System.Drawing.Color.Lavender
        Me.Label1012.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1012.ForeColor = System.Drawing.Color.Black
        Me.Label1012.Location = New System.Drawing.Point(759, 198)
        Me.Label1012.Name = "Label1012"
        Me.Label1012.Size = New System.Drawing.Size(270, 13)
        Me.Label1012.TabIndex = 1350
        Me.Label1012.Tag = "764"
        Me.Label1012.Text = "Posizione valvola vapore"
        Me.ToolTipPar.SetToolTip(Me.Label1012, "12.67")
        'Label979
        Me.Label979.AutoEllipsis = True
        Me.Label979.BackColor = System.Drawing.Color.Lavender
        Me.Label979.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label979.ForeColor = System.Drawing.Color.Black
        Me.Label979.Location = New System.Drawing.Point(759, 180)
        Me.Label979.Name = "Label979"
        Me.Label979.Size = New System.Drawing.Size(270, 13)
        Me.Label979.TabIndex = 1347
        Me.Label979.Tag = "730"
        Me.Label979.Text = "Allarme termostato sicurezza ECX2"
        Me.ToolTipPar.SetToolTip(Me.Label979, "12.66")
        'Label978
        Me.Label978.AutoEllipsis = True
        Me.Label978.BackColor = System.Drawing.Color.Lavender
        Me.Label978.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label978.ForeColor = System.Drawing.Color.Black
        Me.Label978.Location = New System.Drawing.Point(759, 162)
        Me.Label978.Name = "Label978"
        Me.Label978.Size = New System.Drawing.Size(270, 13)
        Me.Label978.TabIndex = 1344
        Me.Label978.Tag = "729"
        Me.Label978.Text = "Mancanza aria compressa diverter"
        Me.ToolTipPar.SetToolTip(Me.Label978, "12.65")
        'Label977
        Me.Label977.AutoEllipsis = True
        Me.Label977.BackColor = System.Drawing.Color.Lavender
        Me.Label977.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label977.ForeColor = System.Drawing.Color.Black
        Me.Label977.Location = New System.Drawing.Point(759, 144)
        Me.Label977.Name = "Label977"
        Me.Label977.Size = New System.Drawing.Size(270, 13)
        Me.Label977.TabIndex = 1341
        Me.Label977.Tag = "728"
        Me.Label977.Text = "Guasto serranda bypass fumi WHB"
        Me.ToolTipPar.SetToolTip(Me.Label977, "12.64")
        'Label976
        Me.Label976.AutoEllipsis = True
        Me.Label976.BackColor = System.Drawing.Color.Lavender
        Me.Label976.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label976.ForeColor = System.Drawing.Color.Black
        Me.Label976.Location = New System.Drawing.Point(759, 126)
        Me.Label976.Name = "Label976"
        Me.Label976.Size = New System.Drawing.Size(270, 13)
        Me.Label976.TabIndex = 1338
        Me.Label976.Tag = "727"
        Me.Label976.Text = "Guasto serranda ingresso fumi WHB"
        Me.ToolTipPar.SetToolTip(Me.Label976, "12.63")
        'Label975
        Me.Label975.AutoEllipsis = True
        Me.Label975.BackColor = System.Drawing.Color.Lavender
        Me.Label975.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label975.ForeColor = System.Drawing.Color.Black
        Me.Label975.Location = New System.Drawing.Point(759, 108)
        Me.Label975.Name = "Label975"
        Me.Label975.Size = New System.Drawing.Size(270, 13)
        Me.Label975.TabIndex = 1335
        Me.Label975.Tag = "726"
        Me.Label975.Text = "Allarme bassa pressione ECX2"
        Me.ToolTipPar.SetToolTip(Me.Label975, "12.62")
        'Label947
        Me.Label947.AutoEllipsis = True
        Me.Label947.BackColor = System.Drawing.Color.Lavender
        Me.Label947.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label947.ForeColor = System.Drawing.Color.Black
        Me.Label947.Location = New System.Drawing.Point(759, 90)
        Me.Label947.Name = "Label947"
        Me.Label947.Size = New System.Drawing.Size(270, 13)
        Me.Label947.TabIndex = 1332
        Me.Label947.Tag = "693"
        Me.Label947.Text = "Dissolved O2 communication alarm"
        Me.ToolTipPar.SetToolTip(Me.Label947, "12.61")
        'Label953
        Me.Label953.AutoEllipsis = True
        Me.Label953.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label953.ForeColor = System.Drawing.Color.Blue
        Me.Label953.Location = New System.Drawing.Point(1068, 1)
        Me.Label953.Name = "Label953"
        Me.Label953.Size = New System.Drawing.Size(61, 13)
        Me.Label953.TabIndex = 1330
        Me.Label953.Tag = "292"
        Me.Label953.Text = "counters"
        Me.Label953.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label954
        Me.Label954.AutoEllipsis = True
        Me.Label954.BackColor = System.Drawing.Color.Lavender
        Me.Label954.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label954.ForeColor = System.Drawing.Color.Black
        Me.Label954.Location = New System.Drawing.Point(759, 72)
        Me.Label954.Name = "Label954"
        Me.Label954.Size = New System.Drawing.Size(270, 13)
        Me.Label954.TabIndex = 1322
        Me.Label954.Tag = "706"
        Me.Label954.Text = "Allarme timer 2 manutenzione caldaia"
        Me.ToolTipPar.SetToolTip(Me.Label954, "12.60")
        'Label955
        Me.Label955.AutoEllipsis = True
        Me.Label955.BackColor = System.Drawing.Color.Lavender
        Me.Label955.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label955.ForeColor = System.Drawing.Color.Black
        Me.Label955.Location = New System.Drawing.Point(759, 54)
        Me.Label955.Name = "Label955"
        Me.Label955.Size = New System.Drawing.Size(270, 13)
        Me.Label955.TabIndex = 1321
        Me.Label955.Tag = "705"
        Me.Label955.Text = "Allarme timer 1 manutenzione caldaia"
        Me.ToolTipPar.SetToolTip(Me.Label955, "12.59")
        'Label956
        Me.Label956.AutoEllipsis = True
        Me.Label956.BackColor = System.Drawing.Color.Lavender
        Me.Label956.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label956.ForeColor = System.Drawing.Color.Black
        Me.Label956.Location = New System.Drawing.Point(759, 36)
        Me.Label956.Name = "Label956"
        Me.Label956.Size = New System.Drawing.Size(270, 13)
        Me.Label956.TabIndex = 1320
        Me.Label956.Tag = "704"
        Me.Label956.Text = "TDS Limit Warning"
        Me.ToolTipPar.SetToolTip(Me.Label956, "12.58")
        'Label957
        Me.Label957.AutoEllipsis = True
        Me.Label957.BackColor = System.Drawing.Color.Lavender
        Me.Label957.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label957.ForeColor = System.Drawing.Color.Black
        Me.Label957.Location = New System.Drawing.Point(759, 18)
        Me.Label957.Name = "Label957"
        Me.Label957.Size = New System.Drawing.Size(270, 13)
        Me.Label957.TabIndex = 1316
        Me.Label957.Tag = "703"
        Me.Label957.Text = "Sensore durezza acqua"
        Me.ToolTipPar.SetToolTip(Me.Label957, "12.57")
        'Label958
        Me.Label958.AutoEllipsis = True
        Me.Label958.BackColor = System.Drawing.Color.Lavender
        Me.Label958.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label958.ForeColor = System.Drawing.Color.Black
        Me.Label958.Location = New System.Drawing.Point(382, 505)
        Me.Label958.Name = "Label958"
        Me.Label958.Size = New System.Drawing.Size(270, 13)
        Me.Label958.TabIndex = 1315
        Me.Label958.Tag = "702"
        Me.Label958.Text = "Soglia allarme durezza acqua"
        Me.ToolTipPar.SetToolTip(Me.Label958, "12.56")
        'Label959
        Me.Label959.AutoEllipsis = True
        Me.Label959.BackColor = System.Drawing.Color.Lavender
        Me.Label959.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label959.ForeColor = System.Drawing.Color.Black
        Me.Label959.Location = New System.Drawing.Point(382, 487)
        Me.Label959.Name = "Label959"
        Me.Label959.Size = New System.Drawing.Size(270, 13)
        Me.Label959.TabIndex = 1314
        Me.Label959.Tag = "701"
        Me.Label959.Text = "Soglia pre-allarme durezza acqua"
        Me.ToolTipPar.SetToolTip(Me.Label959, "12.55")
        'Label960
        Me.Label960.AutoEllipsis = True
        Me.Label960.BackColor = System.Drawing.Color.Lavender
        Me.Label960.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label960.ForeColor = System.Drawing.Color.Black
        Me.Label960.Location = New System.Drawing.Point(382, 469)
        Me.Label960.Name = "Label960"
        Me.Label960.Size = New System.Drawing.Size(270, 13)
        Me.Label960.TabIndex = 1313
        Me.Label960.Tag = "700"
        Me.Label960.Text = "Allarme O2 disciolto in acqua"
        Me.ToolTipPar.SetToolTip(Me.Label960, "12.54")
        'Label900
        Me.Label900.AutoEllipsis = True
        Me.Label900.BackColor = System.Drawing.Color.Lavender
        Me.Label900.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label900.ForeColor = System.Drawing.Color.Black
        Me.Label900.Location = New System.Drawing.Point(382, 451)
        Me.Label900.Name = "Label900"
        Me.Label900.Size = New System.Drawing.Size(270, 13)
        Me.Label900.TabIndex = 1307
        Me.Label900.Tag = "649"
        Me.Label900.Text = "Allarme dispositivo retroazione O2"
        Me.ToolTipPar.SetToolTip(Me.Label900, "12.53")
        'Label886
        Me.Label886.AutoEllipsis = True
        Me.Label886.BackColor = System.Drawing.Color.Lavender
        Me.Label886.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label886.ForeColor = System.Drawing.Color.Black
        Me.Label886.Location = New System.Drawing.Point(382, 414)
        Me.Label886.Name = "Label886"
        Me.Label886.Size = New System.Drawing.Size(270, 13)
        Me.Label886.TabIndex = 1301
        Me.Label886.Tag = "639"
        Me.Label886.Text = "Reintegration low temperature alarm"
        Me.ToolTipPar.SetToolTip(Me.Label886, "12.51")
        'Label887
        Me.Label887.AutoEllipsis = True
        Me.Label887.BackColor = System.Drawing.Color.Lavender
        Me.Label887.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label887.ForeColor = System.Drawing.Color.Black
        Me.Label887.Location = New System.Drawing.Point(382, 396)
        Me.Label887.Name = "Label887"
        Me.Label887.Size = New System.Drawing.Size(270, 13)
        Me.Label887.TabIndex = 1298
        Me.Label887.Tag = "638"
        Me.Label887.Text = "Reintegration high temperature alarm"
        Me.ToolTipPar.SetToolTip(Me.Label887, "12.50")
        'Label826
        Me.Label826.AutoEllipsis = True
        Me.Label826.BackColor = System.Drawing.Color.Lavender
        Me.Label826.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label826.ForeColor = System.Drawing.Color.Black
        Me.Label826.Location = New System.Drawing.Point(382, 378)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(270, 13)
        Me.Label826.TabIndex = 1295
        Me.Label826.Tag = "608"
        Me.Label826.Text = "LMV37 Ossigeno non corretto in funz. della potenza"
        Me.ToolTipPar.SetToolTip(Me.Label826, "12.49")
        'Label827
        Me.Label827.AutoEllipsis = True
        Me.Label827.BackColor = System.Drawing.Color.Lavender
        Me.Label827.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label827.ForeColor = System.Drawing.Color.Black
        Me.Label827.Location = New System.Drawing.Point(382, 360)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(270, 13)
        Me.Label827.TabIndex = 1292
        Me.Label827.Tag = "607"
        Me.Label827.Text = "LMV37 ModBus no communication"
        Me.ToolTipPar.SetToolTip(Me.Label827, "12.48")
        'Label819
        Me.Label819.AutoEllipsis = True
        Me.Label819.BackColor = System.Drawing.Color.Lavender
        Me.Label819.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label819.ForeColor = System.Drawing.Color.Black
        Me.Label819.Location = New System.Drawing.Point(382, 342)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(270, 13)
        Me.Label819.TabIndex = 1289
        Me.Label819.Tag = "600"
        Me.Label819.Text = "Pump low pressure alarm"
        Me.ToolTipPar.SetToolTip(Me.Label819, "12.47")
        'Label818
        Me.Label818.AutoEllipsis = True
        Me.Label818.BackColor = System.Drawing.Color.Lavender
        Me.Label818.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label818.ForeColor = System.Drawing.Color.Black
        Me.Label818.Location = New System.Drawing.Point(382, 324)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(270, 13)
        Me.Label818.TabIndex = 1286
        Me.Label818.Tag = "599"
        Me.Label818.Text = "RSG45 ModBus no communication"
        Me.ToolTipPar.SetToolTip(Me.Label818, "12.46")
        'Label487
        Me.Label487.AutoEllipsis = True
        Me.Label487.BackColor = System.Drawing.Color.Lavender
        Me.Label487.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label487.ForeColor = System.Drawing.Color.Black
        Me.Label487.Location = New System.Drawing.Point(382, 306)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(270, 13)
        Me.Label487.TabIndex = 1283
        Me.Label487.Tag = "590"
        Me.Label487.Text = "Allarme pressione mandata pompe"
        Me.ToolTipPar.SetToolTip(Me.Label487, "12.45")
        'Label755
        Me.Label755.AutoEllipsis = True
        Me.Label755.BackColor = System.Drawing.Color.Lavender
        Me.Label755.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label755.ForeColor = System.Drawing.Color.Black
        Me.Label755.Location = New System.Drawing.Point(382, 288)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(270, 13)
        Me.Label755.TabIndex = 1280
        Me.Label755.Tag = "586"
        Me.Label755.Text = "Aggiornamento fw espansioni in corso"
        Me.ToolTipPar.SetToolTip(Me.Label755, "12.44")
        'Label654
        Me.Label654.AutoEllipsis = True
        Me.Label654.BackColor = System.Drawing.Color.Lavender
        Me.Label654.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label654.ForeColor = System.Drawing.Color.Black
        Me.Label654.Location = New System.Drawing.Point(382, 270)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(270, 13)
        Me.Label654.TabIndex = 1277
        Me.Label654.Tag = "557"
        Me.Label654.Text = "PT1E1 Allarme valvola sicurezza econimizzatore"
        Me.ToolTipPar.SetToolTip(Me.Label654, "12.43")
        'Label651
        Me.Label651.AutoEllipsis = True
        Me.Label651.BackColor = System.Drawing.Color.Lavender
        Me.Label651.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label651.ForeColor = System.Drawing.Color.Black
        Me.Label651.Location = New System.Drawing.Point(382, 252)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(270, 13)
        Me.Label651.TabIndex = 1274
        Me.Label651.Tag = "554"
        Me.Label651.Text = "PT4E1 Water treatment alarm"
        Me.ToolTipPar.SetToolTip(Me.Label651, "12.42")
        'Label650
        Me.Label650.AutoEllipsis = True
        Me.Label650.BackColor = System.Drawing.Color.Lavender
        Me.Label650.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label650.ForeColor = System.Drawing.Color.Black
        Me.Label650.Location = New System.Drawing.Point(382, 234)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(270, 13)
        Me.Label650.TabIndex = 1271
        Me.Label650.Tag = "553"
        Me.Label650.Text = "Anti flooding valve Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label650, "12.41")
        'Label34
        Me.Label34.AutoEllipsis = True
        Me.Label34.BackColor = System.Drawing.Color.Lavender
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(382, 216)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(270, 13)
        Me.Label34.TabIndex = 1268
        Me.Label34.Tag = "550"
        Me.Label34.Text = "Quadro controllo rampa alimentazione gas"
        Me.ToolTipPar.SetToolTip(Me.Label34, "12.40")
        'Label643
        Me.Label643.AutoEllipsis = True
        Me.Label643.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label643.ForeColor = System.Drawing.Color.Blue
        Me.Label643.Location = New System.Drawing.Point(691, 1)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(61, 13)
        Me.Label643.TabIndex = 1265
        Me.Label643.Tag = "292"
        Me.Label643.Text = "counters"
        Me.Label643.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label642
        Me.Label642.AutoEllipsis = True
        Me.Label642.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label642.ForeColor = System.Drawing.Color.Blue
        Me.Label642.Location = New System.Drawing.Point(314, 1)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(61, 13)
        Me.Label642.TabIndex = 1264
        Me.Label642.Tag = "292"
        Me.Label642.Text = "counters"
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label641
        Me.Label641.AutoEllipsis = True
        Me.Label641.BackColor = System.Drawing.Color.Lavender
        Me.Label641.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label641.ForeColor = System.Drawing.Color.Black
        Me.Label641.Location = New System.Drawing.Point(382, 198)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(270, 13)
        Me.Label641.TabIndex = 1226
        Me.Label641.Tag = "331"
        Me.Label641.Text = "Bus Communication Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label641, "12.39")
        'Label443
        Me.Label443.AutoEllipsis = True
        Me.Label443.BackColor = System.Drawing.Color.Lavender
        Me.Label443.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.ForeColor = System.Drawing.Color.Black
        Me.Label443.Location = New System.Drawing.Point(382, 180)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(270, 13)
        Me.Label443.TabIndex = 1224
        Me.Label443.Tag = "330"
        Me.Label443.Text = "Commissioning not performed"
        Me.ToolTipPar.SetToolTip(Me.Label443, "12.38")
        'Label496
        Me.Label496.AutoEllipsis = True
        Me.Label496.BackColor = System.Drawing.Color.Lavender
        Me.Label496.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label496.ForeColor = System.Drawing.Color.Black
        Me.Label496.Location = New System.Drawing.Point(382, 162)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(270, 13)
        Me.Label496.TabIndex = 1223
        Me.Label496.Tag = "329"
        Me.Label496.Text = "Eco 2 Heat Meter ModBus no communication"
        Me.ToolTipPar.SetToolTip(Me.Label496, "12.37")
        'Label498
        Me.Label498.AutoEllipsis = True
        Me.Label498.BackColor = System.Drawing.Color.Lavender
        Me.Label498.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label498.ForeColor = System.Drawing.Color.Black
        Me.Label498.Location = New System.Drawing.Point(382, 144)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(270, 13)
        Me.Label498.TabIndex = 1222
        Me.Label498.Tag = "328"
        Me.Label498.Text = "Eco 1 Heat Meter ModBus no communication"
        Me.ToolTipPar.SetToolTip(Me.Label498, "12.36")
        'Label509
        Me.Label509.AutoEllipsis = True
        Me.Label509.BackColor = System.Drawing.Color.Lavender
        Me.Label509.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label509.ForeColor = System.Drawing.Color.Black
        Me.Label509.Location = New System.Drawing.Point(382, 126)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(270, 13)
        Me.Label509.TabIndex = 1221
        Me.Label509.Tag = "327"
        Me.Label509.Text = "Steam Meter ModBus no communication"
        Me.ToolTipPar.SetToolTip(Me.Label509, "12.35")
        'Label511
        Me.Label511.AutoEllipsis = True
        Me.Label511.BackColor = System.Drawing.Color.Lavender
        Me.Label511.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label511.ForeColor = System.Drawing.Color.Black
        Me.Label511.Location = New System.Drawing.Point(382, 108)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(270, 13)
        Me.Label511.TabIndex = 1220
        Me.Label511.Tag = "326"
        Me.Label511.Text = "Pump 2 Inverter ModBus no communication"
        Me.ToolTipPar.SetToolTip(Me.Label511, "12.34")
        'Label550
        Me.Label550.AutoEllipsis = True
        Me.Label550.BackColor = System.Drawing.Color.Lavender
        Me.Label550.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label550.ForeColor = System.Drawing.Color.Black
        Me.Label550.Location = New System.Drawing.Point(382, 90)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(270, 13)
        Me.Label550.TabIndex = 1219
        Me.Label550.Tag = "325"
        Me.Label550.Text = "Pump 1 Inverter ModBus no communication"
        Me.ToolTipPar.SetToolTip(Me.Label550, "12.33")
        'Label551
        Me.Label551.AutoEllipsis = True
        Me.Label551.BackColor = System.Drawing.Color.Lavender
        Me.Label551.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.ForeColor = System.Drawing.Color.Black
        Me.Label551.Location = New System.Drawing.Point(382, 72)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(270, 13)
        Me.Label551.TabIndex = 1218
        Me.Label551.Tag = "324"
        Me.Label551.Text = "Electic Energy Meter ModBus no communication"
        Me.ToolTipPar.SetToolTip(Me.Label551, "12.32")
        'Label555
        Me.Label555.AutoEllipsis = True
        Me.Label555.BackColor = System.Drawing.Color.Lavender
        Me.Label555.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label555.ForeColor = System.Drawing.Color.Black
        Me.Label555.Location = New System.Drawing.Point(382, 54)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(270, 13)
        Me.Label555.TabIndex = 1217
        Me.Label555.Tag = "323"
        Me.Label555.Text = "Fan Inverter ModBus no communication"
        Me.ToolTipPar.SetToolTip(Me.Label555, "12.31")
        'Label435
        Me.Label435.AutoEllipsis = True
        Me.Label435.BackColor = System.Drawing.Color.Lavender
        Me.Label435.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label435.ForeColor = System.Drawing.Color.Black
        Me.Label435.Location = New System.Drawing.Point(382, 36)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(270, 13)
        Me.Label435.TabIndex = 1208
        Me.Label435.Tag = "322"
        Me.Label435.Text = "O2 threshold alarm"
        Me.ToolTipPar.SetToolTip(Me.Label435, "12.30")
        'Label415
        Me.Label415.AutoEllipsis = True
        Me.Label415.BackColor = System.Drawing.Color.Lavender
        Me.Label415.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label415.ForeColor = System.Drawing.Color.Black
        Me.Label415.Location = New System.Drawing.Point(382, 18)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(270, 13)
        Me.Label415.TabIndex = 1207
        Me.Label415.Tag = "321"
        Me.Label415.Text = "O2 Sensor Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label415, "12.29")
        'Label417
        Me.Label417.AutoEllipsis = True
        Me.Label417.BackColor = System.Drawing.Color.Lavender
        Me.Label417.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label417.ForeColor = System.Drawing.Color.Black
        Me.Label417.Location = New System.Drawing.Point(5, 505)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(270, 13)
        Me.Label417.TabIndex = 1206
        Me.Label417.Tag = "320"
        Me.Label417.Text = "Fault feed water"
        Me.ToolTipPar.SetToolTip(Me.Label417, "12.28")
        'Label419
        Me.Label419.AutoEllipsis = True

    End Sub
End Class
