Partial Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDegasatori))
        '
        'Label60
        '
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label60, "07.07")
        '
        'Label61
        '
        Me.Label61.AutoEllipsis = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(20, 222)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(330, 16)
        Me.Label61.TabIndex = 957
        Me.Label61.Tag = "123"
        Me.Label61.Text = "SOGLIA LIVELLO MASSIMO VASO CONDENSE (%)"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label61, "07.08")
        '
        'Label62
        '
        Me.Label62.AutoEllipsis = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(20, 248)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(330, 16)
        Me.Label62.TabIndex = 959
        Me.Label62.Tag = "124"
        Me.Label62.Text = "ISTERESI ALLARMI SOGLIE LIVELLO VASO CONDENSE (%)"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label62, "07.09")
        '
        'Label63
        '
        Me.Label63.AutoEllipsis = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(20, 40)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(330, 16)
        Me.Label63.TabIndex = 946
        Me.Label63.Tag = "126"
        Me.Label63.Text = "ABILITAZIONE DEGASATORE CONSENSO DIGITALE"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label63, "08.01")
        '
        'Label64
        '
        Me.Label64.AutoEllipsis = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(20, 66)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(330, 16)
        Me.Label64.TabIndex = 947
        Me.Label64.Tag = "127"
        Me.Label64.Text = "TEMPERATURA DEGASATORE (°C)"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label64, "08.02")
        '
        'Label65
        '
        Me.Label65.AutoEllipsis = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(20, 92)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(330, 16)
        Me.Label65.TabIndex = 973
        Me.Label65.Tag = "128"
        Me.Label65.Text = "PRESSIONE DEGASATORE (BAR)"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label65, "08.03")
        '
        'Label66
        '
        Me.Label66.AutoEllipsis = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(20, 118)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(330, 16)
        Me.Label66.TabIndex = 975
        Me.Label66.Tag = "129"
        Me.Label66.Text = "LIVELLO DEGASATORE (%)"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label66, "08.04")
        '
        'Label67
        '
        Me.Label67.AutoEllipsis = True
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(20, 168)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(330, 16)
        Me.Label67.TabIndex = 976
        Me.Label67.Tag = "131"
        Me.Label67.Text = "LIVELLO VASO CONDENSE (%)"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label67, "08.06")
        '
        'Label68
        '
        Me.Label68.AutoEllipsis = True
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(20, 144)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(330, 16)
        Me.Label68.TabIndex = 978
        Me.Label68.Tag = "130"
        Me.Label68.Text = "TEMPERATURA VASO CONDENSE (°C)"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label68, "08.05")
        '
        'Label70
        '
        Me.Label70.AutoEllipsis = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(20, 40)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(330, 16)
        Me.Label70.TabIndex = 947
        Me.Label70.Tag = "136"
        Me.Label70.Text = "CONSENSO VALVOLA VAPORE TORRETTA"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label70, "09.01")
        '
        'Label71
        '
        Me.Label71.AutoEllipsis = True
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(20, 66)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(330, 16)
        Me.Label71.TabIndex = 1099
        Me.Label71.Tag = "137"
        Me.Label71.Text = "MODULAZIONE VALVOLA VAPORE TORRETTA (%)"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label71, "09.02")
        '
        'Label72
        '
        Me.Label72.AutoEllipsis = True
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(20, 92)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(330, 16)
        Me.Label72.TabIndex = 1101
        Me.Label72.Tag = "138"
        Me.Label72.Text = "CONSENSO VALVOLA VAPORE INFERIORE DEGASATORE"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label72, "09.03")
        '
        'Label73
        '
        Me.Label73.AutoEllipsis = True
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(20, 118)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(330, 16)
        Me.Label73.TabIndex = 1103
        Me.Label73.Tag = "139"
        Me.Label73.Text = "MODULAZIONE VALVOLA VAPORE INFERIORE DEGASATORE (%)"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label73, "09.04")
        '
        'Label74
        '
        Me.Label74.AutoEllipsis = True
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(20, 144)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(330, 16)
        Me.Label74.TabIndex = 1105
        Me.Label74.Tag = "140"
        Me.Label74.Text = "CONSENSO VALVOLA/POMPA CARICO ACQUA"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label74, "09.05")
        '
        'Label75
        '
        Me.Label75.AutoEllipsis = True
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(20, 170)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(330, 16)
        Me.Label75.TabIndex = 1107
        Me.Label75.Tag = "141"
        Me.Label75.Text = "MODULAZIONE VALVOLA/POMPA CARICO ACQUA (%)"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label75, "09.06")
        '
        'Label76
        '
        Me.Label76.AutoEllipsis = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(20, 196)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(330, 16)
        Me.Label76.TabIndex = 1109
        Me.Label76.Tag = "142"
        Me.Label76.Text = "CONSENSO VALVOLA SCARICO ACQUA"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label76, "09.07")
        '
        'Label77
        '
        Me.Label77.AutoEllipsis = True
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(20, 40)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(310, 16)
        Me.Label77.TabIndex = 948
        Me.Label77.Tag = "146"
        Me.Label77.Text = "ALLARME GENERICO"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label77, "10.01")
        '
        'Label78
        '
        Me.Label78.AutoEllipsis = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(20, 66)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(310, 16)
        Me.Label78.TabIndex = 1266
        Me.Label78.Tag = "147"
        Me.Label78.Text = "PULSANTE DI EMERGENZA INSERITO"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label78, "10.02")
        '
        'Label79
        '
        Me.Label79.AutoEllipsis = True
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(20, 92)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(310, 16)
        Me.Label79.TabIndex = 1269
        Me.Label79.Tag = "148"
        Me.Label79.Text = "ALLARME ALTA PRESSIONE DEGASATORE"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label79, "10.03")
        '
        'Label80
        '
        Me.Label80.AutoEllipsis = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(20, 118)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(310, 16)
        Me.Label80.TabIndex = 1272
        Me.Label80.Tag = "149"
        Me.Label80.Text = "ALLARME BASSO LIVELLO DEGASATORE "
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label80, "10.04")
        '
        'Label81
        '
        Me.Label81.AutoEllipsis = True
        Me.Label81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(20, 144)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(310, 16)
        Me.Label81.TabIndex = 1275
        Me.Label81.Tag = "150"
        Me.Label81.Text = "ALLARME ALTO LIVELLO DEGASATORE"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label81, "10.05")
        '
        'Label82
        '
        Me.Label82.AutoEllipsis = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(20, 170)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(310, 16)
        Me.Label82.TabIndex = 1278
        Me.Label82.Tag = "151"
        Me.Label82.Text = "ALLARME SENSORE PRESSIONE DEGASATORE"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label82, "10.06")
        '
        'Label83
        '
        Me.Label83.AutoEllipsis = True
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(20, 196)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(310, 16)
        Me.Label83.TabIndex = 1281
        Me.Label83.Tag = "152"
        Me.Label83.Text = "ALLARME SENSORE DI TEMPERATURA DEGASATORE"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label83, "10.07")
        '
        'Label84
        '
        Me.Label84.AutoEllipsis = True
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(20, 222)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(310, 16)
        Me.Label84.TabIndex = 1284
        Me.Label84.Tag = "153"
        Me.Label84.Text = "ALLARME SENSORE DI LIVELLO DEGASATORE"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label84, "10.08")
        '
        'Label85
        '
        Me.Label85.AutoEllipsis = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(20, 248)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(310, 16)
        Me.Label85.TabIndex = 1287
        Me.Label85.Tag = "154"
        Me.Label85.Text = "ALLARME DI TEMPERATURA MINIMA DEGASATORE"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label85, "10.09")
        '
        'Label86
        '
        Me.Label86.AutoEllipsis = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(20, 274)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(310, 16)
        Me.Label86.TabIndex = 1290
        Me.Label86.Tag = "155"
        Me.Label86.Text = "ALLARME DI TEMPERATURA MASSIMA DEGASATORE"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label86, "10.10")
        '
        'Label87
        '
        Me.Label87.AutoEllipsis = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(20, 300)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(310, 16)
        Me.Label87.TabIndex = 1293
        Me.Label87.Tag = "156"
        Me.Label87.Text = "ALLARME SENSORE DI TEMPERATURA VASO CONDENSE"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label87, "10.11")
        '
        'Label88
        '
        Me.Label88.AutoEllipsis = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(20, 326)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(310, 16)
        Me.Label88.TabIndex = 1296
        Me.Label88.Tag = "157"
        Me.Label88.Text = "ALLARME DI TEMPERATURA MINIMA VASO CONDENSE"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label88, "10.12")
        '
        'Label89
        '
        Me.Label89.AutoEllipsis = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(20, 352)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(310, 16)
        Me.Label89.TabIndex = 1299
        Me.Label89.Tag = "158"
        Me.Label89.Text = "ALLARME DI TEMPERATURA MASSIMA VASO CONDENSE"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label89, "10.13")
        '
        'Label90
        '
        Me.Label90.AutoEllipsis = True
        Me.Label90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(20, 378)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(310, 16)
        Me.Label90.TabIndex = 1302
        Me.Label90.Tag = "159"
        Me.Label90.Text = "ALLARME SENSORE DI LIVELLO VASO CONDENSE"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label90, "10.14")
        '
        'Label91
        '
        Me.Label91.AutoEllipsis = True
        Me.Label91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(20, 404)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(310, 16)
        Me.Label91.TabIndex = 1305
        Me.Label91.Tag = "160"
        Me.Label91.Text = "ALLARME DI LIVELLO MINIMO VASO CONDENSE"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label91, "10.15")
        '
        'Label92
        '
        Me.Label92.AutoEllipsis = True
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(20, 430)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(310, 16)
        Me.Label92.TabIndex = 1308
        Me.Label92.Tag = "161"
        Me.Label92.Text = "ALLARME DI LIVELLO MASSIMO VASO CONDENSE"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label92, "10.16")
        '
        'Label93
        '
        Me.Label93.AutoEllipsis = True
        Me.Label93.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(20, 456)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(310, 16)
        Me.Label93.TabIndex = 1311
        Me.Label93.Tag = "162"
        Me.Label93.Text = "ALLARME POMPA DI CARICO DEGASATORE"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label93, "10.17")
        '
        'Label94
        '
        Me.Label94.AutoEllipsis = True
        Me.Label94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(20, 40)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(310, 16)
        Me.Label94.TabIndex = 949
        Me.Label94.Tag = "171"
        Me.Label94.Text = "NUMERO AZIONAMENTI VALVOLA VAPORE TORRETTA"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label94, "12.01")
        '
        'Label95
        '
        Me.Label95.AutoEllipsis = True
        Me.Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(20, 66)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(310, 16)
        Me.Label95.TabIndex = 1266
        Me.Label95.Tag = "172"
        Me.Label95.Text = "MINUTI FUNZIONAMENTO VALVOLA VAPORE TORRETTA"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label95, "12.02")
        '
        'Label96
        '
        Me.Label96.AutoEllipsis = True
        Me.Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(20, 92)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(310, 16)
        Me.Label96.TabIndex = 1268
        Me.Label96.Tag = "173"
        Me.Label96.Text = "NUMERO AZIONAMENTI VALVOLA BASE DEGASATORE"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label96, "12.03")
        '
        'Label97
        '
        Me.Label97.AutoEllipsis = True
        Me.Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(20, 118)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(310, 16)
        Me.Label97.TabIndex = 1270
        Me.Label97.Tag = "174"
        Me.Label97.Text = "MINUTI FUNZIONAMENTO VALVOLA BASE DEGASATORE"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label97, "12.04")
        '
        'Label98
        '
        Me.Label98.AutoEllipsis = True
        Me.Label98.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(20, 144)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(310, 16)
        Me.Label98.TabIndex = 1272
        Me.Label98.Tag = "175"
        Me.Label98.Text = "NUMERO AZIONAMENTI VALVOLA/POMPA CARICO ACQUA"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label98, "12.05")
        '
        'Label99
        '
        Me.Label99.AutoEllipsis = True
        Me.Label99.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(20, 170)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(310, 16)
        Me.Label99.TabIndex = 1274
        Me.Label99.Tag = "176"
        Me.Label99.Text = "MINUTI FUNZIONAMENTO VALVOLA/POMPA CARICO ACQUA"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label99, "12.06")
        '
        'Label100
        '
        Me.Label100.AutoEllipsis = True
        Me.Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(20, 196)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(310, 16)
        Me.Label100.TabIndex = 1276
        Me.Label100.Tag = "177"
        Me.Label100.Text = "NUMERO AZIONAMENTI VALVOLA SCARICO ACQUA"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label100, "12.07")
        '
        'Label101
        '
        Me.Label101.AutoEllipsis = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(20, 222)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(310, 16)
        Me.Label101.TabIndex = 1278
        Me.Label101.Tag = "178"
        Me.Label101.Text = "MINUTI FUNZIONAMENTO VALVOLA SCARICO ACQUA"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label101, "12.08")
        '
        'Label_Commissioning
        '
        Me.Label_Commissioning.BackColor = System.Drawing.Color.White
        Me.Label_Commissioning.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Commissioning.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Commissioning.ForeColor = System.Drawing.Color.Black
        Me.Label_Commissioning.Location = New System.Drawing.Point(176, 142)
        Me.Label_Commissioning.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Commissioning.Name = "Label_Commissioning"
        Me.Label_Commissioning.Size = New System.Drawing.Size(100, 20)
        Me.Label_Commissioning.TabIndex = 921
        Me.Label_Commissioning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.Label_Commissioning, "01.06")
        '
        'Label_BoilerSN
        '
        Me.Label_BoilerSN.BackColor = System.Drawing.Color.White
        Me.Label_BoilerSN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_BoilerSN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BoilerSN.ForeColor = System.Drawing.Color.Black
        Me.Label_BoilerSN.Location = New System.Drawing.Point(176, 116)
        Me.Label_BoilerSN.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_BoilerSN.Name = "Label_BoilerSN"
        Me.Label_BoilerSN.Size = New System.Drawing.Size(170, 20)
        Me.Label_BoilerSN.TabIndex = 919
        Me.Label_BoilerSN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.Label_BoilerSN, "01.05")
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(158, 323)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(260, 16)
        Me.Label4.TabIndex = 923
        Me.Label4.Tag = "62"
        Me.Label4.Text = "DURATA ABILITAZIONI"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label4, "02.01")
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(158, 347)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(260, 16)
        Me.Label5.TabIndex = 925
        Me.Label5.Tag = "63"
        Me.Label5.Text = "ABILITA FORZATURE"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label5, "02.02")
        Me.Label5.Visible = False
        '
        'LabelF_V1A
        '
        Me.LabelF_V1A.AutoEllipsis = True
        Me.LabelF_V1A.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_V1A.ForeColor = System.Drawing.Color.Black
        Me.LabelF_V1A.Location = New System.Drawing.Point(20, 123)
        Me.LabelF_V1A.Name = "LabelF_V1A"
        Me.LabelF_V1A.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_V1A.TabIndex = 927
        Me.LabelF_V1A.Tag = ""
        Me.LabelF_V1A.Text = "USCITA V1A"
        Me.LabelF_V1A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_V1A, "14.01")
        '
        'LabelF_V1B
        '
        Me.LabelF_V1B.AutoEllipsis = True
        Me.LabelF_V1B.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_V1B.ForeColor = System.Drawing.Color.Black
        Me.LabelF_V1B.Location = New System.Drawing.Point(20, 153)
        Me.LabelF_V1B.Name = "LabelF_V1B"
        Me.LabelF_V1B.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_V1B.TabIndex = 929
        Me.LabelF_V1B.Tag = ""
        Me.LabelF_V1B.Text = "USCITA V1B"
        Me.LabelF_V1B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_V1B, "14.02")
        '
        'LabelF_V2A
        '
        Me.LabelF_V2A.AutoEllipsis = True
        Me.LabelF_V2A.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_V2A.ForeColor = System.Drawing.Color.Black
        Me.LabelF_V2A.Location = New System.Drawing.Point(20, 183)
        Me.LabelF_V2A.Name = "LabelF_V2A"
        Me.LabelF_V2A.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_V2A.TabIndex = 931
        Me.LabelF_V2A.Tag = ""
        Me.LabelF_V2A.Text = "USCITA V2A"
        Me.LabelF_V2A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_V2A, "14.03")
        '
        'LabelF_V2B
        '
        Me.LabelF_V2B.AutoEllipsis = True
        Me.LabelF_V2B.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_V2B.ForeColor = System.Drawing.Color.Black
        Me.LabelF_V2B.Location = New System.Drawing.Point(20, 213)
        Me.LabelF_V2B.Name = "LabelF_V2B"
        Me.LabelF_V2B.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_V2B.TabIndex = 933
        Me.LabelF_V2B.Tag = ""
        Me.LabelF_V2B.Text = "USCITA V2B"
        Me.LabelF_V2B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_V2B, "14.04")
        '
        'LabelF_V3A
        '
        Me.LabelF_V3A.AutoEllipsis = True
        Me.LabelF_V3A.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_V3A.ForeColor = System.Drawing.Color.Black
        Me.LabelF_V3A.Location = New System.Drawing.Point(20, 243)
        Me.LabelF_V3A.Name = "LabelF_V3A"
        Me.LabelF_V3A.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_V3A.TabIndex = 935
        Me.LabelF_V3A.Tag = ""
        Me.LabelF_V3A.Text = "USCITA V3A"
        Me.LabelF_V3A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_V3A, "14.05")
        '
        'LabelF_V3B
        '
        Me.LabelF_V3B.AutoEllipsis = True
        Me.LabelF_V3B.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_V3B.ForeColor = System.Drawing.Color.Black
        Me.LabelF_V3B.Location = New System.Drawing.Point(20, 273)
        Me.LabelF_V3B.Name = "LabelF_V3B"
        Me.LabelF_V3B.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_V3B.TabIndex = 937
        Me.LabelF_V3B.Tag = ""
        Me.LabelF_V3B.Text = "USCITA V3B"
        Me.LabelF_V3B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_V3B, "14.06")
        '
        'LabelF_OC1
        '
        Me.LabelF_OC1.AutoEllipsis = True
        Me.LabelF_OC1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_OC1.ForeColor = System.Drawing.Color.Black
        Me.LabelF_OC1.Location = New System.Drawing.Point(20, 33)
        Me.LabelF_OC1.Name = "LabelF_OC1"
        Me.LabelF_OC1.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_OC1.TabIndex = 939
        Me.LabelF_OC1.Tag = ""
        Me.LabelF_OC1.Text = "USCITA OC1"
        Me.LabelF_OC1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_OC1, "14.07")
        '
        'LabelF_OC2
        '
        Me.LabelF_OC2.AutoEllipsis = True
        Me.LabelF_OC2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_OC2.ForeColor = System.Drawing.Color.Black
        Me.LabelF_OC2.Location = New System.Drawing.Point(20, 63)
        Me.LabelF_OC2.Name = "LabelF_OC2"
        Me.LabelF_OC2.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_OC2.TabIndex = 941
        Me.LabelF_OC2.Tag = ""
        Me.LabelF_OC2.Text = "USCITA OC2"
        Me.LabelF_OC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_OC2, "14.08")
        '
        'LabelF_OT1
        '
        Me.LabelF_OT1.AutoEllipsis = True
        Me.LabelF_OT1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_OT1.ForeColor = System.Drawing.Color.Black
        Me.LabelF_OT1.Location = New System.Drawing.Point(20, 93)
        Me.LabelF_OT1.Name = "LabelF_OT1"
        Me.LabelF_OT1.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_OT1.TabIndex = 943
        Me.LabelF_OT1.Tag = ""
        Me.LabelF_OT1.Text = "USCITA OT1"
        Me.LabelF_OT1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_OT1, "14.09")
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(158, 373)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(260, 16)
        Me.Label15.TabIndex = 945
        Me.Label15.Tag = "73"
        Me.Label15.Text = "FORZATURA ATTIVA"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label15, "02.12")
        Me.Label15.Visible = False
        '
        'BFstart
        '
        Me.BFstart.BackColor = System.Drawing.Color.White
        Me.BFstart.BackgroundImage = CType(resources.GetObject("BFstart.BackgroundImage"), System.Drawing.Image)
        Me.BFstart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BFstart.Enabled = False
        Me.BFstart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BFstart.Location = New System.Drawing.Point(190, 21)
        Me.BFstart.Name = "BFstart"
        Me.BFstart.Size = New System.Drawing.Size(30, 30)
        Me.BFstart.TabIndex = 1092
        Me.ToolTipPar.SetToolTip(Me.BFstart, "Attiva forzature")
        Me.BFstart.UseVisualStyleBackColor = False
        '
        'BFstop
        '
        Me.BFstop.BackColor = System.Drawing.Color.White
        Me.BFstop.BackgroundImage = CType(resources.GetObject("BFstop.BackgroundImage"), System.Drawing.Image)
        Me.BFstop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BFstop.Enabled = False
        Me.BFstop.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BFstop.Location = New System.Drawing.Point(146, 21)
        Me.BFstop.Name = "BFstop"
        Me.BFstop.Size = New System.Drawing.Size(30, 30)
        Me.BFstop.TabIndex = 1093
        Me.ToolTipPar.SetToolTip(Me.BFstop, "Disattiva forzature")
        Me.BFstop.UseVisualStyleBackColor = False
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.BackColor = System.Drawing.Color.White
        Me.DomainUpDown1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown1.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown1.Items.Add("ON")
        Me.DomainUpDown1.Items.Add("OFF")
        Me.DomainUpDown1.Location = New System.Drawing.Point(28, 97)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.ReadOnly = True
        Me.DomainUpDown1.Size = New System.Drawing.Size(54, 20)
        Me.DomainUpDown1.TabIndex = 1132
        Me.DomainUpDown1.Text = "OFF"
        Me.DomainUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown1, "02.03")
        '
        'DomainUpDown2
        '
        Me.DomainUpDown2.BackColor = System.Drawing.Color.White
        Me.DomainUpDown2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown2.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown2.Items.Add("ON")
        Me.DomainUpDown2.Items.Add("OFF")
        Me.DomainUpDown2.Location = New System.Drawing.Point(28, 127)
        Me.DomainUpDown2.Name = "DomainUpDown2"
        Me.DomainUpDown2.ReadOnly = True
        Me.DomainUpDown2.Size = New System.Drawing.Size(54, 20)
        Me.DomainUpDown2.TabIndex = 1133
        Me.DomainUpDown2.Text = "OFF"
        Me.DomainUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown2, "02.04")
        '
        'DomainUpDown3
        '
        Me.DomainUpDown3.BackColor = System.Drawing.Color.White
        Me.DomainUpDown3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown3.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown3.Items.Add("ON")
        Me.DomainUpDown3.Items.Add("OFF")
        Me.DomainUpDown3.Location = New System.Drawing.Point(28, 157)
        Me.DomainUpDown3.Name = "DomainUpDown3"
        Me.DomainUpDown3.ReadOnly = True
        Me.DomainUpDown3.Size = New System.Drawing.Size(54, 20)
        Me.DomainUpDown3.TabIndex = 1134
        Me.DomainUpDown3.Text = "OFF"
        Me.DomainUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown3, "02.05")
        '
        'DomainUpDown4
        '
        Me.DomainUpDown4.BackColor = System.Drawing.Color.White
        Me.DomainUpDown4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown4.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown4.Items.Add("ON")
        Me.DomainUpDown4.Items.Add("OFF")
        Me.DomainUpDown4.Location = New System.Drawing.Point(28, 187)
        Me.DomainUpDown4.Name = "DomainUpDown4"
        Me.DomainUpDown4.ReadOnly = True
        Me.DomainUpDown4.Size = New System.Drawing.Size(54, 20)
        Me.DomainUpDown4.TabIndex = 1135
        Me.DomainUpDown4.Text = "OFF"
        Me.DomainUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown4, "02.06")
        '
        'DomainUpDown5
        '
        Me.DomainUpDown5.BackColor = System.Drawing.Color.White
        Me.DomainUpDown5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown5.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown5.Items.Add("ON")
        Me.DomainUpDown5.Items.Add("OFF")
        Me.DomainUpDown5.Location = New System.Drawing.Point(28, 217)
        Me.DomainUpDown5.Name = "DomainUpDown5"
        Me.DomainUpDown5.ReadOnly = True
        Me.DomainUpDown5.Size = New System.Drawing.Size(54, 20)
        Me.DomainUpDown5.TabIndex = 1136
        Me.DomainUpDown5.Text = "OFF"
        Me.DomainUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown5, "02.07")
        '
        'DomainUpDown6
        '
        Me.DomainUpDown6.BackColor = System.Drawing.Color.White
        Me.DomainUpDown6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown6.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown6.Items.Add("ON")
        Me.DomainUpDown6.Items.Add("OFF")
        Me.DomainUpDown6.Location = New System.Drawing.Point(28, 247)
        Me.DomainUpDown6.Name = "DomainUpDown6"
        Me.DomainUpDown6.ReadOnly = True
        Me.DomainUpDown6.Size = New System.Drawing.Size(54, 20)
        Me.DomainUpDown6.TabIndex = 1137
        Me.DomainUpDown6.Text = "OFF"
        Me.DomainUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown6, "02.08")
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown1.Location = New System.Drawing.Point(28, 6)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown1.TabIndex = 1138
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown1, "2.09")
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown2.Location = New System.Drawing.Point(28, 36)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown2.TabIndex = 1139
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown2, "02.10")
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown3.Location = New System.Drawing.Point(28, 66)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown3.TabIndex = 1140
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown3, "02.11")
        '
        'LabelF_IC1
        '
        Me.LabelF_IC1.AutoEllipsis = True
        Me.LabelF_IC1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_IC1.ForeColor = System.Drawing.Color.Black
        Me.LabelF_IC1.Location = New System.Drawing.Point(537, 33)
        Me.LabelF_IC1.Name = "LabelF_IC1"
        Me.LabelF_IC1.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_IC1.TabIndex = 1185
        Me.LabelF_IC1.Tag = ""
        Me.LabelF_IC1.Text = "INGRESSO IC1"
        Me.LabelF_IC1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_IC1, "13.11")
        '
        'LabelF_IC2
        '
        Me.LabelF_IC2.AutoEllipsis = True
        Me.LabelF_IC2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_IC2.ForeColor = System.Drawing.Color.Black
        Me.LabelF_IC2.Location = New System.Drawing.Point(537, 63)
        Me.LabelF_IC2.Name = "LabelF_IC2"
        Me.LabelF_IC2.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_IC2.TabIndex = 1186
        Me.LabelF_IC2.Tag = ""
        Me.LabelF_IC2.Text = "INGRESSO IC2"
        Me.LabelF_IC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_IC2, "13.12")
        '
        'LabelF_IC3
        '
        Me.LabelF_IC3.AutoEllipsis = True
        Me.LabelF_IC3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_IC3.ForeColor = System.Drawing.Color.Black
        Me.LabelF_IC3.Location = New System.Drawing.Point(537, 93)
        Me.LabelF_IC3.Name = "LabelF_IC3"
        Me.LabelF_IC3.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_IC3.TabIndex = 1187
        Me.LabelF_IC3.Tag = ""
        Me.LabelF_IC3.Text = "INGRESSO IC3"
        Me.LabelF_IC3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_IC3, "13.13")
        '
        'LabelF_PT1
        '
        Me.LabelF_PT1.AutoEllipsis = True
        Me.LabelF_PT1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_PT1.ForeColor = System.Drawing.Color.Black
        Me.LabelF_PT1.Location = New System.Drawing.Point(537, 123)
        Me.LabelF_PT1.Name = "LabelF_PT1"
        Me.LabelF_PT1.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_PT1.TabIndex = 1188
        Me.LabelF_PT1.Tag = ""
        Me.LabelF_PT1.Text = "INGRESSO PTC1"
        Me.LabelF_PT1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_PT1, "13.01")
        '
        'LabelF_PT2
        '
        Me.LabelF_PT2.AutoEllipsis = True
        Me.LabelF_PT2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_PT2.ForeColor = System.Drawing.Color.Black
        Me.LabelF_PT2.Location = New System.Drawing.Point(537, 153)
        Me.LabelF_PT2.Name = "LabelF_PT2"
        Me.LabelF_PT2.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_PT2.TabIndex = 1189
        Me.LabelF_PT2.Tag = ""
        Me.LabelF_PT2.Text = "INGRESSO PTC2"
        Me.LabelF_PT2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_PT2, "13.02")
        '
        'LabelF_PT3
        '
        Me.LabelF_PT3.AutoEllipsis = True
        Me.LabelF_PT3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_PT3.ForeColor = System.Drawing.Color.Black
        Me.LabelF_PT3.Location = New System.Drawing.Point(537, 183)
        Me.LabelF_PT3.Name = "LabelF_PT3"
        Me.LabelF_PT3.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_PT3.TabIndex = 1190
        Me.LabelF_PT3.Tag = ""
        Me.LabelF_PT3.Text = "INGRESSO PTC3"
        Me.LabelF_PT3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_PT3, "13.03")
        '
        'LabelF_PT4
        '
        Me.LabelF_PT4.AutoEllipsis = True
        Me.LabelF_PT4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_PT4.ForeColor = System.Drawing.Color.Black
        Me.LabelF_PT4.Location = New System.Drawing.Point(537, 213)
        Me.LabelF_PT4.Name = "LabelF_PT4"
        Me.LabelF_PT4.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_PT4.TabIndex = 1191
        Me.LabelF_PT4.Tag = ""
        Me.LabelF_PT4.Text = "INGRESSO PTC4"
        Me.LabelF_PT4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_PT4, "13.04")
        '
        'LabelF_PT5
        '
        Me.LabelF_PT5.AutoEllipsis = True
    End Sub

End Class
