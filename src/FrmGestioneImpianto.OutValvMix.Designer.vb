Partial Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla tramite l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'Label100
        '
        Me.Label100.AutoEllipsis = True
        Me.Label100.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(11, 123)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(213, 11)
        Me.Label100.TabIndex = 663
        Me.Label100.Tag = "87"
        Me.Label100.Text = "RICHIESTA A CALDAIA INDIRIZZO"
        '
        'Label106
        '
        Me.Label106.AutoEllipsis = True
        Me.Label106.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(221, 274)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(60, 13)
        Me.Label106.TabIndex = 654
        Me.Label106.Tag = ""
        Me.Label106.Text = "CALDO"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label155
        '
        Me.Label155.AutoEllipsis = True
        Me.Label155.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(11, 237)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(213, 11)
        Me.Label155.TabIndex = 650
        Me.Label155.Tag = "93"
        Me.Label155.Text = "TEMPO DA MIN A MAX POTENZA (sec)"
        '
        'DUD_OutValvMix_RichCald
        '
        Me.DUD_OutValvMix_RichCald.BackColor = System.Drawing.Color.White
        Me.DUD_OutValvMix_RichCald.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OutValvMix_RichCald.Items.Add("15")
        Me.DUD_OutValvMix_RichCald.Items.Add("14")
        Me.DUD_OutValvMix_RichCald.Items.Add("13")
        Me.DUD_OutValvMix_RichCald.Items.Add("12")
        Me.DUD_OutValvMix_RichCald.Items.Add("11")
        Me.DUD_OutValvMix_RichCald.Items.Add("10")
        Me.DUD_OutValvMix_RichCald.Items.Add("9")
        Me.DUD_OutValvMix_RichCald.Items.Add("8")
        Me.DUD_OutValvMix_RichCald.Items.Add("7")
        Me.DUD_OutValvMix_RichCald.Items.Add("6")
        Me.DUD_OutValvMix_RichCald.Items.Add("5")
        Me.DUD_OutValvMix_RichCald.Items.Add("4")
        Me.DUD_OutValvMix_RichCald.Items.Add("3")
        Me.DUD_OutValvMix_RichCald.Items.Add("2")
        Me.DUD_OutValvMix_RichCald.Items.Add("1")
        Me.DUD_OutValvMix_RichCald.Items.Add("0")
        Me.DUD_OutValvMix_RichCald.Items.Add("OFF")
        Me.DUD_OutValvMix_RichCald.Location = New System.Drawing.Point(227, 120)
        Me.DUD_OutValvMix_RichCald.Name = "DUD_OutValvMix_RichCald"
        Me.DUD_OutValvMix_RichCald.ReadOnly = True
        Me.DUD_OutValvMix_RichCald.Size = New System.Drawing.Size(114, 18)
        Me.DUD_OutValvMix_RichCald.TabIndex = 664
        Me.DUD_OutValvMix_RichCald.Text = "OFF"
        Me.DUD_OutValvMix_RichCald.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_OutValvMix_PerCamp
        '
        Me.NUD_OutValvMix_PerCamp.BackColor = System.Drawing.Color.White
        Me.NUD_OutValvMix_PerCamp.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OutValvMix_PerCamp.ForeColor = System.Drawing.Color.Black
        Me.NUD_OutValvMix_PerCamp.Location = New System.Drawing.Point(227, 158)
        Me.NUD_OutValvMix_PerCamp.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NUD_OutValvMix_PerCamp.Name = "NUD_OutValvMix_PerCamp"
        Me.NUD_OutValvMix_PerCamp.Size = New System.Drawing.Size(114, 18)
        Me.NUD_OutValvMix_PerCamp.TabIndex = 660
        Me.NUD_OutValvMix_PerCamp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OutValvMix_PerCamp.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NUD__OutValvMix_F_LMinC
        '
        Me.NUD__OutValvMix_F_LMinC.BackColor = System.Drawing.Color.White
        Me.NUD__OutValvMix_F_LMinC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD__OutValvMix_F_LMinC.ForeColor = System.Drawing.Color.Black
        Me.NUD__OutValvMix_F_LMinC.Location = New System.Drawing.Point(287, 401)
        Me.NUD__OutValvMix_F_LMinC.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD__OutValvMix_F_LMinC.Name = "NUD__OutValvMix_F_LMinC"
        Me.NUD__OutValvMix_F_LMinC.ReadOnly = True
        Me.NUD__OutValvMix_F_LMinC.Size = New System.Drawing.Size(54, 18)
        Me.NUD__OutValvMix_F_LMinC.TabIndex = 653
        Me.NUD__OutValvMix_F_LMinC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD__OutValvMix_F_LMinC.Visible = False
        '
        'Label156
        '
        Me.Label156.AutoEllipsis = True
        Me.Label156.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(11, 180)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(213, 11)
        Me.Label156.TabIndex = 651
        Me.Label156.Tag = "90"
        Me.Label156.Text = "FATTORE PROPORZIONALE PID"
        '
        'Label157
        '
        Me.Label157.AutoEllipsis = True
        Me.Label157.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(11, 346)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(212, 13)
        Me.Label157.TabIndex = 640
        Me.Label157.Tag = "100"
        Me.Label157.Text = "TEMPERATURA CLIMAT. RIDOTTO"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label158
        '
        Me.Label158.AutoEllipsis = True
        Me.Label158.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(11, 199)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(213, 11)
        Me.Label158.TabIndex = 652
        Me.Label158.Tag = "91"
        Me.Label158.Text = "FATTORE INTEGRALE PID"
        '
        'Label159
        '
        Me.Label159.AutoEllipsis = True
        Me.Label159.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(11, 384)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(212, 13)
        Me.Label159.TabIndex = 644
        Me.Label159.Tag = "102"
        Me.Label159.Text = "LIMITE MAX CALCOLATO"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD_OutValvMix_DiffCald
        '
        Me.NUD_OutValvMix_DiffCald.BackColor = System.Drawing.Color.White
        Me.NUD_OutValvMix_DiffCald.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OutValvMix_DiffCald.ForeColor = System.Drawing.Color.Black
        Me.NUD_OutValvMix_DiffCald.Location = New System.Drawing.Point(227, 139)
        Me.NUD_OutValvMix_DiffCald.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NUD_OutValvMix_DiffCald.Name = "NUD_OutValvMix_DiffCald"
        Me.NUD_OutValvMix_DiffCald.ReadOnly = True
        Me.NUD_OutValvMix_DiffCald.Size = New System.Drawing.Size(114, 18)
        Me.NUD_OutValvMix_DiffCald.TabIndex = 635
        Me.NUD_OutValvMix_DiffCald.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD__OutValvMix_F_PFR
        '
        Me.NUD__OutValvMix_F_PFR.BackColor = System.Drawing.Color.White
        Me.NUD__OutValvMix_F_PFR.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD__OutValvMix_F_PFR.ForeColor = System.Drawing.Color.Black
        Me.NUD__OutValvMix_F_PFR.Location = New System.Drawing.Point(287, 287)
        Me.NUD__OutValvMix_F_PFR.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD__OutValvMix_F_PFR.Name = "NUD__OutValvMix_F_PFR"
        Me.NUD__OutValvMix_F_PFR.ReadOnly = True
        Me.NUD__OutValvMix_F_PFR.Size = New System.Drawing.Size(54, 18)
        Me.NUD__OutValvMix_F_PFR.TabIndex = 648
        Me.NUD__OutValvMix_F_PFR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD__OutValvMix_F_PFR.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'NUD_OutValvMix_PidD
        '
        Me.NUD_OutValvMix_PidD.BackColor = System.Drawing.Color.White
        Me.NUD_OutValvMix_PidD.DecimalPlaces = 1
        Me.NUD_OutValvMix_PidD.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OutValvMix_PidD.ForeColor = System.Drawing.Color.Black
        Me.NUD_OutValvMix_PidD.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OutValvMix_PidD.Location = New System.Drawing.Point(227, 215)
        Me.NUD_OutValvMix_PidD.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD_OutValvMix_PidD.Name = "NUD_OutValvMix_PidD"
        Me.NUD_OutValvMix_PidD.Size = New System.Drawing.Size(114, 18)
        Me.NUD_OutValvMix_PidD.TabIndex = 658
        Me.NUD_OutValvMix_PidD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OutValvMix_PidD.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NUD__OutValvMix_C_PFC
        '
        Me.NUD__OutValvMix_C_PFC.BackColor = System.Drawing.Color.White
        Me.NUD__OutValvMix_C_PFC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD__OutValvMix_C_PFC.ForeColor = System.Drawing.Color.Black
        Me.NUD__OutValvMix_C_PFC.Location = New System.Drawing.Point(227, 306)
        Me.NUD__OutValvMix_C_PFC.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD__OutValvMix_C_PFC.Name = "NUD__OutValvMix_C_PFC"
        Me.NUD__OutValvMix_C_PFC.ReadOnly = True
        Me.NUD__OutValvMix_C_PFC.Size = New System.Drawing.Size(54, 18)
        Me.NUD__OutValvMix_C_PFC.TabIndex = 639
        Me.NUD__OutValvMix_C_PFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_OutValvMix_TipoFunz
        '
        Me.DUD_OutValvMix_TipoFunz.BackColor = System.Drawing.Color.White
        Me.DUD_OutValvMix_TipoFunz.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OutValvMix_TipoFunz.ForeColor = System.Drawing.Color.Black
        Me.DUD_OutValvMix_TipoFunz.Items.Add("CALDO")
        Me.DUD_OutValvMix_TipoFunz.Items.Add("FREDDO")
        Me.DUD_OutValvMix_TipoFunz.Items.Add("STAGIONALE CALDO")
        Me.DUD_OutValvMix_TipoFunz.Items.Add("STAGIONALE CALDO FREDDO")
        Me.DUD_OutValvMix_TipoFunz.Location = New System.Drawing.Point(227, 63)
        Me.DUD_OutValvMix_TipoFunz.Name = "DUD_OutValvMix_TipoFunz"
        Me.DUD_OutValvMix_TipoFunz.ReadOnly = True
        Me.DUD_OutValvMix_TipoFunz.Size = New System.Drawing.Size(114, 18)
        Me.DUD_OutValvMix_TipoFunz.TabIndex = 634
        Me.DUD_OutValvMix_TipoFunz.Text = "CALDO"
        Me.DUD_OutValvMix_TipoFunz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD__OutValvMix_C_LMaxC
        '
        Me.NUD__OutValvMix_C_LMaxC.BackColor = System.Drawing.Color.White
        Me.NUD__OutValvMix_C_LMaxC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD__OutValvMix_C_LMaxC.ForeColor = System.Drawing.Color.Black
        Me.NUD__OutValvMix_C_LMaxC.Location = New System.Drawing.Point(227, 382)
        Me.NUD__OutValvMix_C_LMaxC.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD__OutValvMix_C_LMaxC.Name = "NUD__OutValvMix_C_LMaxC"
        Me.NUD__OutValvMix_C_LMaxC.ReadOnly = True
        Me.NUD__OutValvMix_C_LMaxC.Size = New System.Drawing.Size(54, 18)
        Me.NUD__OutValvMix_C_LMaxC.TabIndex = 645
        Me.NUD__OutValvMix_C_LMaxC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD__OutValvMix_C_LMaxC.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label160
        '
        Me.Label160.AutoEllipsis = True
        Me.Label160.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(11, 218)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(213, 11)
        Me.Label160.TabIndex = 653
        Me.Label160.Tag = "92"
        Me.Label160.Text = "FATTORE DERIVATIVO PID"
        '
        'NUD__OutValvMix_F_LMaxC
        '
        Me.NUD__OutValvMix_F_LMaxC.BackColor = System.Drawing.Color.White
        Me.NUD__OutValvMix_F_LMaxC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD__OutValvMix_F_LMaxC.ForeColor = System.Drawing.Color.Black
        Me.NUD__OutValvMix_F_LMaxC.Location = New System.Drawing.Point(287, 382)
        Me.NUD__OutValvMix_F_LMaxC.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD__OutValvMix_F_LMaxC.Name = "NUD__OutValvMix_F_LMaxC"
        Me.NUD__OutValvMix_F_LMaxC.ReadOnly = True
        Me.NUD__OutValvMix_F_LMaxC.Size = New System.Drawing.Size(54, 18)
        Me.NUD__OutValvMix_F_LMaxC.TabIndex = 652
        Me.NUD__OutValvMix_F_LMaxC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD__OutValvMix_F_LMaxC.Visible = False
        '
        'Label161
        '
        Me.Label161.AutoEllipsis = True
        Me.Label161.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(11, 66)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(213, 11)
        Me.Label161.TabIndex = 631
        Me.Label161.Tag = "85"
        Me.Label161.Text = "TIPO FUNZIONAMENTO"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label162
        '
        Me.Label162.AutoEllipsis = True
        Me.Label162.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(11, 308)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(212, 13)
        Me.Label162.TabIndex = 638
        Me.Label162.Tag = ""
        Me.Label162.Text = "PUNTO FISSO COMFORT (°C)"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD_OutValvMix_PidI
        '
        Me.NUD_OutValvMix_PidI.BackColor = System.Drawing.Color.White
        Me.NUD_OutValvMix_PidI.DecimalPlaces = 1
        Me.NUD_OutValvMix_PidI.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OutValvMix_PidI.ForeColor = System.Drawing.Color.Black
        Me.NUD_OutValvMix_PidI.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OutValvMix_PidI.Location = New System.Drawing.Point(227, 196)
        Me.NUD_OutValvMix_PidI.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD_OutValvMix_PidI.Name = "NUD_OutValvMix_PidI"
        Me.NUD_OutValvMix_PidI.Size = New System.Drawing.Size(114, 18)
        Me.NUD_OutValvMix_PidI.TabIndex = 657
        Me.NUD_OutValvMix_PidI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OutValvMix_PidI.Value = New Decimal(New Integer() {25, 0, 0, 65536})
        '
        'Label163
        '
        Me.Label163.AutoEllipsis = True
        Me.Label163.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(11, 403)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(212, 13)
        Me.Label163.TabIndex = 646
        Me.Label163.Tag = "103"
        Me.Label163.Text = "LIMITE MIN CALCOLATO"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label164
        '
        Me.Label164.AutoEllipsis = True
        Me.Label164.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(11, 85)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(213, 11)
        Me.Label164.TabIndex = 625
        Me.Label164.Tag = "86"
        Me.Label164.Text = "SONDA DI RIFERIMENTO"
        '
        'NUD__OutValvMix_F_PFC
        '
        Me.NUD__OutValvMix_F_PFC.BackColor = System.Drawing.Color.White
        Me.NUD__OutValvMix_F_PFC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD__OutValvMix_F_PFC.ForeColor = System.Drawing.Color.Black
        Me.NUD__OutValvMix_F_PFC.Location = New System.Drawing.Point(287, 306)
        Me.NUD__OutValvMix_F_PFC.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD__OutValvMix_F_PFC.Name = "NUD__OutValvMix_F_PFC"
        Me.NUD__OutValvMix_F_PFC.ReadOnly = True
        Me.NUD__OutValvMix_F_PFC.Size = New System.Drawing.Size(54, 18)
        Me.NUD__OutValvMix_F_PFC.TabIndex = 649
        Me.NUD__OutValvMix_F_PFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD__OutValvMix_F_PFC.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'NUD_OutValvMix_3pt
        '
        Me.NUD_OutValvMix_3pt.BackColor = System.Drawing.Color.White
        Me.NUD_OutValvMix_3pt.DecimalPlaces = 1
        Me.NUD_OutValvMix_3pt.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OutValvMix_3pt.ForeColor = System.Drawing.Color.Black
        Me.NUD_OutValvMix_3pt.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OutValvMix_3pt.Location = New System.Drawing.Point(227, 253)
        Me.NUD_OutValvMix_3pt.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NUD_OutValvMix_3pt.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OutValvMix_3pt.Name = "NUD_OutValvMix_3pt"
        Me.NUD_OutValvMix_3pt.Size = New System.Drawing.Size(114, 18)
        Me.NUD_OutValvMix_3pt.TabIndex = 654
        Me.NUD_OutValvMix_3pt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OutValvMix_3pt.Value = New Decimal(New Integer() {2, 0, 0, 65536})
        '
        'NUD__OutValvMix_C_LMinC
        '
        Me.NUD__OutValvMix_C_LMinC.BackColor = System.Drawing.Color.White
        Me.NUD__OutValvMix_C_LMinC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD__OutValvMix_C_LMinC.ForeColor = System.Drawing.Color.Black
        Me.NUD__OutValvMix_C_LMinC.Location = New System.Drawing.Point(227, 401)
        Me.NUD__OutValvMix_C_LMinC.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD__OutValvMix_C_LMinC.Name = "NUD__OutValvMix_C_LMinC"
        Me.NUD__OutValvMix_C_LMinC.ReadOnly = True
        Me.NUD__OutValvMix_C_LMinC.Size = New System.Drawing.Size(54, 18)
        Me.NUD__OutValvMix_C_LMinC.TabIndex = 647
        Me.NUD__OutValvMix_C_LMinC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_OutValvMix_SondaRif
        '
        Me.DUD_OutValvMix_SondaRif.BackColor = System.Drawing.Color.White
        Me.DUD_OutValvMix_SondaRif.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OutValvMix_SondaRif.Items.Add("PT1")
        Me.DUD_OutValvMix_SondaRif.Items.Add("PT2")
        Me.DUD_OutValvMix_SondaRif.Items.Add("PT3")
        Me.DUD_OutValvMix_SondaRif.Items.Add("NTC")
        Me.DUD_OutValvMix_SondaRif.Items.Add("0-10 V")
        Me.DUD_OutValvMix_SondaRif.Items.Add("4-20 mA")
        Me.DUD_OutValvMix_SondaRif.Location = New System.Drawing.Point(227, 82)
        Me.DUD_OutValvMix_SondaRif.Name = "DUD_OutValvMix_SondaRif"
        Me.DUD_OutValvMix_SondaRif.ReadOnly = True
        Me.DUD_OutValvMix_SondaRif.Size = New System.Drawing.Size(114, 18)
        Me.DUD_OutValvMix_SondaRif.TabIndex = 626
        Me.DUD_OutValvMix_SondaRif.Text = "PT1"
        Me.DUD_OutValvMix_SondaRif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label165
        '
        Me.Label165.AutoEllipsis = True
        Me.Label165.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(11, 289)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(212, 13)
        Me.Label165.TabIndex = 636
        Me.Label165.Tag = "97"
        Me.Label165.Text = "PUNTO FISSO RIDOTTO (°C)"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD_OutValvMix_PidP
        '
        Me.NUD_OutValvMix_PidP.BackColor = System.Drawing.Color.White
        Me.NUD_OutValvMix_PidP.DecimalPlaces = 1
        Me.NUD_OutValvMix_PidP.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OutValvMix_PidP.ForeColor = System.Drawing.Color.Black
        Me.NUD_OutValvMix_PidP.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OutValvMix_PidP.Location = New System.Drawing.Point(227, 177)
        Me.NUD_OutValvMix_PidP.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD_OutValvMix_PidP.Name = "NUD_OutValvMix_PidP"
        Me.NUD_OutValvMix_PidP.Size = New System.Drawing.Size(114, 18)
        Me.NUD_OutValvMix_PidP.TabIndex = 656
        Me.NUD_OutValvMix_PidP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OutValvMix_PidP.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label166
        '
        Me.Label166.AutoEllipsis = True
        Me.Label166.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(11, 142)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(213, 11)
        Me.Label166.TabIndex = 620
        Me.Label166.Tag = "88"
        Me.Label166.Text = "DIFFERENZIALE CALDAIA - Vmix"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD_OutValvMix_Corsa
        '
        Me.NUD_OutValvMix_Corsa.BackColor = System.Drawing.Color.White
        Me.NUD_OutValvMix_Corsa.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OutValvMix_Corsa.ForeColor = System.Drawing.Color.Black
        Me.NUD_OutValvMix_Corsa.Location = New System.Drawing.Point(227, 234)
        Me.NUD_OutValvMix_Corsa.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NUD_OutValvMix_Corsa.Name = "NUD_OutValvMix_Corsa"
        Me.NUD_OutValvMix_Corsa.Size = New System.Drawing.Size(114, 18)
        Me.NUD_OutValvMix_Corsa.TabIndex = 655
        Me.NUD_OutValvMix_Corsa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OutValvMix_Corsa.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Panel_Cons_DGT
        '
        Me.Panel_Cons_DGT.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_Cons_DGT.Controls.Add(Me.Pnl_InputDGT)
        Me.Panel_Cons_DGT.Controls.Add(Me.DUD_C_InputDGT)
        Me.Panel_Cons_DGT.Controls.Add(Me.Label_Input_DGT)
        Me.Panel_Cons_DGT.Enabled = False
        Me.Panel_Cons_DGT.Location = New System.Drawing.Point(110, 28)
        Me.Panel_Cons_DGT.Name = "Panel_Cons_DGT"
        Me.Panel_Cons_DGT.Size = New System.Drawing.Size(348, 171)
        Me.Panel_Cons_DGT.TabIndex = 727
        '
        'Pnl_InputDGT
        '
        Me.Pnl_InputDGT.BackColor = System.Drawing.Color.Lavender
        Me.Pnl_InputDGT.Controls.Add(Me.CB_DGT4_n)
        Me.Pnl_InputDGT.Controls.Add(Me.Label167)
        Me.Pnl_InputDGT.Controls.Add(Me.Label168)
        Me.Pnl_InputDGT.Controls.Add(Me.Label169)
        Me.Pnl_InputDGT.Controls.Add(Me.CB_DGT5_n)
        Me.Pnl_InputDGT.Controls.Add(Me.NUD_IndRif_DGT)
        Me.Pnl_InputDGT.Controls.Add(Me.CB_DGT3_n)
        Me.Pnl_InputDGT.Controls.Add(Me.CB_DGT2_0)
        Me.Pnl_InputDGT.Controls.Add(Me.CB_DGT1_n)
        Me.Pnl_InputDGT.Controls.Add(Me.Label170)
        Me.Pnl_InputDGT.Controls.Add(Me.Label171)
        Me.Pnl_InputDGT.Controls.Add(Me.CB_DGT1_0)
        Me.Pnl_InputDGT.Controls.Add(Me.CB_DGT2_n)
        Me.Pnl_InputDGT.Controls.Add(Me.CB_DGT3_0)
        Me.Pnl_InputDGT.Controls.Add(Me.Label172)
        Me.Pnl_InputDGT.Controls.Add(Me.Label173)
        Me.Pnl_InputDGT.Controls.Add(Me.CB_DGT4_0)
        Me.Pnl_InputDGT.Controls.Add(Me.CB_DGT5_0)
        Me.Pnl_InputDGT.Controls.Add(Me.Label174)
        Me.Pnl_InputDGT.Enabled = False
        Me.Pnl_InputDGT.Location = New System.Drawing.Point(6, 28)
        Me.Pnl_InputDGT.Name = "Pnl_InputDGT"
        Me.Pnl_InputDGT.Size = New System.Drawing.Size(336, 138)
        Me.Pnl_InputDGT.TabIndex = 631
        '
        'CB_DGT4_n
        '
        Me.CB_DGT4_n.AutoSize = True
        Me.CB_DGT4_n.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_DGT4_n.Location = New System.Drawing.Point(209, 96)
        Me.CB_DGT4_n.Name = "CB_DGT4_n"
        Me.CB_DGT4_n.Size = New System.Drawing.Size(15, 14)
        Me.CB_DGT4_n.TabIndex = 587
        Me.CB_DGT4_n.UseVisualStyleBackColor = True
        '
        'Label167
        '
        Me.Label167.AutoEllipsis = True
        Me.Label167.BackColor = System.Drawing.Color.Lavender
        Me.Label167.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(6, 42)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(57, 14)
        Me.Label167.TabIndex = 551
        Me.Label167.Text = "DGT 1"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label168
        '
        Me.Label168.AutoEllipsis = True
        Me.Label168.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(167, 19)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(109, 14)
        Me.Label168.TabIndex = 548
        Me.Label168.Tag = "55"
        Me.Label168.Text = "ALTRA SCHEDA"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label169
        '
        Me.Label169.AutoEllipsis = True
        Me.Label169.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(55, 19)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(109, 14)
        Me.Label169.TabIndex = 547
        Me.Label169.Tag = "54"
        Me.Label169.Text = "STESSA SCHEDA"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_DGT5_n
        '
        Me.CB_DGT5_n.AutoSize = True
        Me.CB_DGT5_n.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_DGT5_n.Location = New System.Drawing.Point(209, 114)
        Me.CB_DGT5_n.Name = "CB_DGT5_n"
        Me.CB_DGT5_n.Size = New System.Drawing.Size(15, 14)
        Me.CB_DGT5_n.TabIndex = 586
        Me.CB_DGT5_n.UseVisualStyleBackColor = True
        '
        'NUD_IndRif_DGT
        '
        Me.NUD_IndRif_DGT.BackColor = System.Drawing.Color.White
        Me.NUD_IndRif_DGT.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_IndRif_DGT.ForeColor = System.Drawing.Color.Black
        Me.NUD_IndRif_DGT.Location = New System.Drawing.Point(278, 18)
        Me.NUD_IndRif_DGT.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_IndRif_DGT.Name = "NUD_IndRif_DGT"
        Me.NUD_IndRif_DGT.ReadOnly = True
        Me.NUD_IndRif_DGT.Size = New System.Drawing.Size(49, 18)
        Me.NUD_IndRif_DGT.TabIndex = 550
        Me.NUD_IndRif_DGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_DGT3_n
        '
        Me.CB_DGT3_n.AutoSize = True
        Me.CB_DGT3_n.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_DGT3_n.Location = New System.Drawing.Point(209, 78)
        Me.CB_DGT3_n.Name = "CB_DGT3_n"
        Me.CB_DGT3_n.Size = New System.Drawing.Size(15, 14)
        Me.CB_DGT3_n.TabIndex = 585
        Me.CB_DGT3_n.UseVisualStyleBackColor = True
        '
        'CB_DGT2_0
        '
        Me.CB_DGT2_0.AutoSize = True
        Me.CB_DGT2_0.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_DGT2_0.Location = New System.Drawing.Point(103, 60)
        Me.CB_DGT2_0.Name = "CB_DGT2_0"
        Me.CB_DGT2_0.Size = New System.Drawing.Size(15, 14)
        Me.CB_DGT2_0.TabIndex = 573
        Me.CB_DGT2_0.UseVisualStyleBackColor = True
        '
        'CB_DGT1_n
        '
        Me.CB_DGT1_n.AutoSize = True
        Me.CB_DGT1_n.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_DGT1_n.Location = New System.Drawing.Point(209, 42)
        Me.CB_DGT1_n.Name = "CB_DGT1_n"
        Me.CB_DGT1_n.Size = New System.Drawing.Size(15, 14)
        Me.CB_DGT1_n.TabIndex = 584
        Me.CB_DGT1_n.UseVisualStyleBackColor = True
        '
        'Label170
        '
        Me.Label170.AutoEllipsis = True
        Me.Label170.BackColor = System.Drawing.Color.Lavender
        Me.Label170.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(6, 114)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(57, 14)
        Me.Label170.TabIndex = 563
        Me.Label170.Text = "DGT 5"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.AutoEllipsis = True
        Me.Label171.BackColor = System.Drawing.Color.Lavender
        Me.Label171.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(6, 78)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(57, 14)
        Me.Label171.TabIndex = 557
        Me.Label171.Text = "DGT 3"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_DGT1_0
        '
        Me.CB_DGT1_0.AutoSize = True
        Me.CB_DGT1_0.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_DGT1_0.Location = New System.Drawing.Point(103, 42)
        Me.CB_DGT1_0.Name = "CB_DGT1_0"
        Me.CB_DGT1_0.Size = New System.Drawing.Size(15, 14)
        Me.CB_DGT1_0.TabIndex = 576
        Me.CB_DGT1_0.UseVisualStyleBackColor = True
        '
        'CB_DGT2_n
        '
        Me.CB_DGT2_n.AutoSize = True
        Me.CB_DGT2_n.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_DGT2_n.Location = New System.Drawing.Point(209, 60)
        Me.CB_DGT2_n.Name = "CB_DGT2_n"
        Me.CB_DGT2_n.Size = New System.Drawing.Size(15, 14)
        Me.CB_DGT2_n.TabIndex = 583
        Me.CB_DGT2_n.UseVisualStyleBackColor = True
        '
        'CB_DGT3_0
        '
        Me.CB_DGT3_0.AutoSize = True
        Me.CB_DGT3_0.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_DGT3_0.Location = New System.Drawing.Point(103, 78)
        Me.CB_DGT3_0.Name = "CB_DGT3_0"
        Me.CB_DGT3_0.Size = New System.Drawing.Size(15, 14)
        Me.CB_DGT3_0.TabIndex = 577
        Me.CB_DGT3_0.UseVisualStyleBackColor = True
        '
        'Label172
        '
        Me.Label172.AutoEllipsis = True
        Me.Label172.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(278, 5)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(51, 12)
        Me.Label172.TabIndex = 483
        Me.Label172.Tag = "56"
        Me.Label172.Text = "Indirizzo"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.AutoEllipsis = True
        Me.Label173.BackColor = System.Drawing.Color.Lavender
        Me.Label173.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(6, 96)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(57, 14)
        Me.Label173.TabIndex = 560
        Me.Label173.Text = "DGT 4"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_DGT4_0
        '
        Me.CB_DGT4_0.AutoSize = True
        Me.CB_DGT4_0.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_DGT4_0.Location = New System.Drawing.Point(103, 96)
        Me.CB_DGT4_0.Name = "CB_DGT4_0"
        Me.CB_DGT4_0.Size = New System.Drawing.Size(15, 14)
        Me.CB_DGT4_0.TabIndex = 582
        Me.CB_DGT4_0.UseVisualStyleBackColor = True
        '
        'CB_DGT5_0
        '
        Me.CB_DGT5_0.AutoSize = True
        Me.CB_DGT5_0.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_DGT5_0.Location = New System.Drawing.Point(103, 114)
        Me.CB_DGT5_0.Name = "CB_DGT5_0"
        Me.CB_DGT5_0.Size = New System.Drawing.Size(15, 14)
        Me.CB_DGT5_0.TabIndex = 578
        Me.CB_DGT5_0.UseVisualStyleBackColor = True
        '
        'Label174
        '
        Me.Label174.AutoEllipsis = True
        Me.Label174.BackColor = System.Drawing.Color.Lavender
        Me.Label174.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(6, 60)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(57, 14)
        Me.Label174.TabIndex = 554
        Me.Label174.Text = "DGT 2"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DUD_C_InputDGT
        '
        Me.DUD_C_InputDGT.BackColor = System.Drawing.Color.White
        Me.DUD_C_InputDGT.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_C_InputDGT.ForeColor = System.Drawing.Color.Black
        Me.DUD_C_InputDGT.Items.Add("OFF")
        Me.DUD_C_InputDGT.Items.Add("ON Parallelo")
        Me.DUD_C_InputDGT.Items.Add("ON Serie")
        Me.DUD_C_InputDGT.Location = New System.Drawing.Point(7, 6)
        Me.DUD_C_InputDGT.Name = "DUD_C_InputDGT"
        Me.DUD_C_InputDGT.ReadOnly = True
        Me.DUD_C_InputDGT.Size = New System.Drawing.Size(107, 18)
        Me.DUD_C_InputDGT.TabIndex = 546
        Me.DUD_C_InputDGT.Text = "OFF"
        Me.DUD_C_InputDGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Input_DGT
        '
        Me.Label_Input_DGT.AutoEllipsis = True
        Me.Label_Input_DGT.AutoSize = True
        Me.Label_Input_DGT.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Input_DGT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Input_DGT.Location = New System.Drawing.Point(121, 9)
        Me.Label_Input_DGT.Name = "Label_Input_DGT"
        Me.Label_Input_DGT.Size = New System.Drawing.Size(66, 12)
        Me.Label_Input_DGT.TabIndex = 481
        Me.Label_Input_DGT.Tag = "53"
        Me.Label_Input_DGT.Text = "INPUT DGT"
        '
        'Panel_Cons_PropAn
        '
        Me.Panel_Cons_PropAn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_Cons_PropAn.Controls.Add(Me.Label_OutPropAn)
        Me.Panel_Cons_PropAn.Controls.Add(Me.DUD_C_Out_Prop_In_An)
        Me.Panel_Cons_PropAn.Controls.Add(Me.Pnl_Out_Prop_In_An)
        Me.Panel_Cons_PropAn.Enabled = False
        Me.Panel_Cons_PropAn.Location = New System.Drawing.Point(1170, 28)
        Me.Panel_Cons_PropAn.Name = "Panel_Cons_PropAn"
        Me.Panel_Cons_PropAn.Size = New System.Drawing.Size(365, 146)
        Me.Panel_Cons_PropAn.TabIndex = 730
        Me.Panel_Cons_PropAn.Visible = False
        '
        'Label_OutPropAn
        '
        Me.Label_OutPropAn.AutoEllipsis = True
        Me.Label_OutPropAn.AutoSize = True
        Me.Label_OutPropAn.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OutPropAn.Location = New System.Drawing.Point(69, 9)
        Me.Label_OutPropAn.Name = "Label_OutPropAn"
        Me.Label_OutPropAn.Size = New System.Drawing.Size(291, 12)
        Me.Label_OutPropAn.TabIndex = 632
        Me.Label_OutPropAn.Tag = "104"
        Me.Label_OutPropAn.Text = "USCITA PROPORZIONALE A INGRESSO ANALOGICO"
        '
        'DUD_C_Out_Prop_In_An
        '
        Me.DUD_C_Out_Prop_In_An.BackColor = System.Drawing.Color.White
        Me.DUD_C_Out_Prop_In_An.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_C_Out_Prop_In_An.ForeColor = System.Drawing.Color.Black
        Me.DUD_C_Out_Prop_In_An.Items.Add("OFF")
        Me.DUD_C_Out_Prop_In_An.Items.Add("ON")
        Me.DUD_C_Out_Prop_In_An.Location = New System.Drawing.Point(6, 6)
        Me.DUD_C_Out_Prop_In_An.Name = "DUD_C_Out_Prop_In_An"
        Me.DUD_C_Out_Prop_In_An.ReadOnly = True
        Me.DUD_C_Out_Prop_In_An.Size = New System.Drawing.Size(61, 18)
        Me.DUD_C_Out_Prop_In_An.TabIndex = 633
        Me.DUD_C_Out_Prop_In_An.Text = "OFF"
        Me.DUD_C_Out_Prop_In_An.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pnl_Out_Prop_In_An
        '
        Me.Pnl_Out_Prop_In_An.BackColor = System.Drawing.Color.Lavender
        Me.Pnl_Out_Prop_In_An.Controls.Add(Me.Label64)
        Me.Pnl_Out_Prop_In_An.Controls.Add(Me.DUD_Out_Prop_In_An_SondaA)
        Me.Pnl_Out_Prop_In_An.Controls.Add(Me.DUD_Out_Prop_In_An_SondaB)
        Me.Pnl_Out_Prop_In_An.Controls.Add(Me.Label78)
        Me.Pnl_Out_Prop_In_An.Controls.Add(Me.Label79)
        Me.Pnl_Out_Prop_In_An.Controls.Add(Me.DUD_Out_Prop_In_An_IndRif)
        Me.Pnl_Out_Prop_In_An.Controls.Add(Me.NUD_Out_Prop_In_An_DeltaMax)
        Me.Pnl_Out_Prop_In_An.Controls.Add(Me.NUD_Out_Prop_In_An_DeltaMin)
        Me.Pnl_Out_Prop_In_An.Controls.Add(Me.Label85)
        Me.Pnl_Out_Prop_In_An.Controls.Add(Me.Label83)
        Me.Pnl_Out_Prop_In_An.Enabled = False
        Me.Pnl_Out_Prop_In_An.Location = New System.Drawing.Point(6, 28)
        Me.Pnl_Out_Prop_In_An.Name = "Pnl_Out_Prop_In_An"
        Me.Pnl_Out_Prop_In_An.Size = New System.Drawing.Size(353, 113)
        Me.Pnl_Out_Prop_In_An.TabIndex = 631
        '
        'Label64
        '
        Me.Label64.AutoEllipsis = True
        Me.Label64.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(170, 11)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(74, 13)
        Me.Label64.TabIndex = 629
        Me.Label64.Tag = "59"
        Me.Label64.Text = "SONDA A"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DUD_Out_Prop_In_An_SondaA
        '
        Me.DUD_Out_Prop_In_An_SondaA.BackColor = System.Drawing.Color.White
        Me.DUD_Out_Prop_In_An_SondaA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_Out_Prop_In_An_SondaA.Items.Add("PT1")
        Me.DUD_Out_Prop_In_An_SondaA.Items.Add("PT2")
        Me.DUD_Out_Prop_In_An_SondaA.Items.Add("PT3")
        Me.DUD_Out_Prop_In_An_SondaA.Items.Add("NTC")
        Me.DUD_Out_Prop_In_An_SondaA.Items.Add("EXT")
        Me.DUD_Out_Prop_In_An_SondaA.Location = New System.Drawing.Point(172, 25)
        Me.DUD_Out_Prop_In_An_SondaA.Name = "DUD_Out_Prop_In_An_SondaA"
        Me.DUD_Out_Prop_In_An_SondaA.ReadOnly = True
        Me.DUD_Out_Prop_In_An_SondaA.Size = New System.Drawing.Size(72, 18)
        Me.DUD_Out_Prop_In_An_SondaA.TabIndex = 627
        Me.DUD_Out_Prop_In_An_SondaA.Text = "PT1"
        Me.DUD_Out_Prop_In_An_SondaA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_Out_Prop_In_An_SondaB
        '
        Me.DUD_Out_Prop_In_An_SondaB.BackColor = System.Drawing.Color.White
        Me.DUD_Out_Prop_In_An_SondaB.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_Out_Prop_In_An_SondaB.Items.Add("PT1")
        Me.DUD_Out_Prop_In_An_SondaB.Items.Add("PT2")
        Me.DUD_Out_Prop_In_An_SondaB.Items.Add("PT3")
        Me.DUD_Out_Prop_In_An_SondaB.Items.Add("NTC")
        Me.DUD_Out_Prop_In_An_SondaB.Items.Add("EXT")
        Me.DUD_Out_Prop_In_An_SondaB.Items.Add("OFF")
        Me.DUD_Out_Prop_In_An_SondaB.Location = New System.Drawing.Point(250, 25)
        Me.DUD_Out_Prop_In_An_SondaB.Name = "DUD_Out_Prop_In_An_SondaB"
        Me.DUD_Out_Prop_In_An_SondaB.ReadOnly = True
        Me.DUD_Out_Prop_In_An_SondaB.Size = New System.Drawing.Size(72, 18)
        Me.DUD_Out_Prop_In_An_SondaB.TabIndex = 628
        Me.DUD_Out_Prop_In_An_SondaB.Text = "PT1"
        Me.DUD_Out_Prop_In_An_SondaB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.AutoEllipsis = True
        Me.Label78.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(250, 11)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(74, 13)
        Me.Label78.TabIndex = 630
        Me.Label78.Tag = "60"
        Me.Label78.Text = "SONDA B"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.AutoEllipsis = True
    End Sub

End Class
