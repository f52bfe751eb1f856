Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart48()
        Label330.Text = " "
        Label330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label330, "11.06")
        '
        'Label332
        '
        Label332.BackColor = System.Drawing.Color.White
        Label332.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label332.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label332.Location = New System.Drawing.Point(994, 71)
        Label332.Name = "Label332"
        Label332.Size = New System.Drawing.Size(100, 21)
        Label332.TabIndex = 739
        Label332.Text = " "
        Label332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label332, "11.22")
        '
        'Label335
        '
        Label335.BackColor = System.Drawing.Color.White
        Label335.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label335.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label335.Location = New System.Drawing.Point(428, 453)
        Label335.Name = "Label335"
        Label335.Size = New System.Drawing.Size(100, 21)
        Label335.TabIndex = 733
        Label335.Text = " "
        Label335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label335, "11.19")
        '
        'Label337
        '
        Label337.BackColor = System.Drawing.Color.White
        Label337.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label337.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label337.Location = New System.Drawing.Point(428, 213)
        Label337.Name = "Label337"
        Label337.Size = New System.Drawing.Size(100, 21)
        Label337.TabIndex = 713
        Label337.Text = " "
        Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label337, "11.09")
        '
        'Label338
        '
        Label338.BackColor = System.Drawing.Color.White
        Label338.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label338.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label338.Location = New System.Drawing.Point(428, 165)
        Label338.Name = "Label338"
        Label338.Size = New System.Drawing.Size(100, 21)
        Label338.TabIndex = 709
        Label338.Text = " "
        Label338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label338, "11.07")
        '
        'Label340
        '
        Label340.BackColor = System.Drawing.Color.White
        Label340.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label340.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label340.Location = New System.Drawing.Point(994, 46)
        Label340.Name = "Label340"
        Label340.Size = New System.Drawing.Size(100, 21)
        Label340.TabIndex = 737
        Label340.Text = " "
        Label340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label340, "11.21")
        '
        'Label343
        '
        Label343.BackColor = System.Drawing.Color.White
        Label343.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label343.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label343.Location = New System.Drawing.Point(994, 21)
        Label343.Name = "Label343"
        Label343.Size = New System.Drawing.Size(100, 21)
        Label343.TabIndex = 735
        Label343.Text = " "
        Label343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label343, "11.20")
        '
        'Label345
        '
        Label345.BackColor = System.Drawing.Color.White
        Label345.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label345.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label345.Location = New System.Drawing.Point(428, 189)
        Label345.Name = "Label345"
        Label345.Size = New System.Drawing.Size(100, 21)
        Label345.TabIndex = 711
        Label345.Text = " "
        Label345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label345, "11.08")
        '
        'Label561
        '
        Label561.BackColor = System.Drawing.Color.White
        Label561.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label561.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label561.Location = New System.Drawing.Point(882, 165)
        Label561.Name = "Label561"
        Label561.Size = New System.Drawing.Size(90, 21)
        Label561.TabIndex = 954
        Label561.Text = " "
        Label561.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label561, "13.26")
        '
        'Label562
        '
        Label562.AutoEllipsis = True
        Label562.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label562.Location = New System.Drawing.Point(586, 169)
        Label562.Name = "Label562"
        Label562.Size = New System.Drawing.Size(291, 13)
        Label562.TabIndex = 953
        Label562.Text = "Reset Timer verifiche"
        ToolTipPar.SetToolTip(Label562, "13.26")
        '
        'Label563
        '
        Label563.BackColor = System.Drawing.Color.White
        Label563.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label563.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label563.Location = New System.Drawing.Point(321, 21)
        Label563.Name = "Label563"
        Label563.Size = New System.Drawing.Size(90, 21)
        Label563.TabIndex = 928
        Label563.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label563, "13.01")
        '
        'Label564
        '
        Label564.BackColor = System.Drawing.Color.White
        Label564.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label564.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label564.Location = New System.Drawing.Point(321, 333)
        Label564.Name = "Label564"
        Label564.Size = New System.Drawing.Size(90, 21)
        Label564.TabIndex = 941
        Label564.Text = " "
        Label564.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label564, "13.14")
        '
        'Label565
        '
        Label565.BackColor = System.Drawing.Color.White
        Label565.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label565.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label565.Location = New System.Drawing.Point(321, 45)
        Label565.Name = "Label565"
        Label565.Size = New System.Drawing.Size(90, 21)
        Label565.TabIndex = 929
        Label565.Text = " "
        Label565.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label565, "13.02")
        '
        'Label566
        '
        Label566.BackColor = System.Drawing.Color.White
        Label566.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label566.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label566.Location = New System.Drawing.Point(321, 357)
        Label566.Name = "Label566"
        Label566.Size = New System.Drawing.Size(90, 21)
        Label566.TabIndex = 942
        Label566.Text = " "
        Label566.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label566, "13.15")
        '
        'Label567
        '
        Label567.BackColor = System.Drawing.Color.White
        Label567.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label567.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label567.Location = New System.Drawing.Point(321, 309)
        Label567.Name = "Label567"
        Label567.Size = New System.Drawing.Size(90, 21)
        Label567.TabIndex = 940
        Label567.Text = " "
        Label567.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label567, "13.13")
        '
        'Label568
        '
        Label568.BackColor = System.Drawing.Color.White
        Label568.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label568.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label568.Location = New System.Drawing.Point(321, 69)
        Label568.Name = "Label568"
        Label568.Size = New System.Drawing.Size(90, 21)
        Label568.TabIndex = 930
        Label568.Text = " "
        Label568.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label568, "13.03")
        '
        'Label569
        '
        Label569.BackColor = System.Drawing.Color.White
        Label569.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label569.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label569.Location = New System.Drawing.Point(882, 141)
        Label569.Name = "Label569"
        Label569.Size = New System.Drawing.Size(90, 21)
        Label569.TabIndex = 952
        Label569.Text = " "
        Label569.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label569, "13.25")
        '
        'Label570
        '
        Label570.BackColor = System.Drawing.Color.White
        Label570.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label570.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label570.Location = New System.Drawing.Point(321, 381)
        Label570.Name = "Label570"
        Label570.Size = New System.Drawing.Size(90, 21)
        Label570.TabIndex = 943
        Label570.Text = " "
        Label570.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label570, "13.16")
        '
        'Label571
        '
        Label571.BackColor = System.Drawing.Color.White
        Label571.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label571.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label571.Location = New System.Drawing.Point(321, 285)
        Label571.Name = "Label571"
        Label571.Size = New System.Drawing.Size(90, 21)
        Label571.TabIndex = 939
        Label571.Text = " "
        Label571.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label571, "13.12")
        '
        'Label572
        '
        Label572.BackColor = System.Drawing.Color.White
        Label572.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label572.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label572.Location = New System.Drawing.Point(321, 93)
        Label572.Name = "Label572"
        Label572.Size = New System.Drawing.Size(90, 21)
        Label572.TabIndex = 931
        Label572.Text = " "
        Label572.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label572, "13.04")
        '
        'Label573
        '
        Label573.BackColor = System.Drawing.Color.White
        Label573.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label573.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label573.Location = New System.Drawing.Point(882, 117)
        Label573.Name = "Label573"
        Label573.Size = New System.Drawing.Size(90, 21)
        Label573.TabIndex = 951
        Label573.Text = " "
        Label573.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label573, "13.24")
        '
        'Label574
        '
        Label574.BackColor = System.Drawing.Color.White
        Label574.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label574.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label574.Location = New System.Drawing.Point(321, 405)
        Label574.Name = "Label574"
        Label574.Size = New System.Drawing.Size(90, 21)
        Label574.TabIndex = 944
        Label574.Text = " "
        Label574.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label574, "13.17")
        '
        'Label575
        '
        Label575.BackColor = System.Drawing.Color.White
        Label575.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label575.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label575.Location = New System.Drawing.Point(321, 261)
        Label575.Name = "Label575"
        Label575.Size = New System.Drawing.Size(90, 21)
        Label575.TabIndex = 938
        Label575.Text = " "
        Label575.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label575, "13.11")
        '
        'Label576
        '
        Label576.BackColor = System.Drawing.Color.White
        Label576.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label576.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label576.Location = New System.Drawing.Point(321, 117)
        Label576.Name = "Label576"
        Label576.Size = New System.Drawing.Size(90, 21)
        Label576.TabIndex = 932
        Label576.Text = " "
        Label576.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label576, "13.05")
        '
        'Label577
        '
        Label577.BackColor = System.Drawing.Color.White
        Label577.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label577.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label577.Location = New System.Drawing.Point(882, 93)
        Label577.Name = "Label577"
        Label577.Size = New System.Drawing.Size(90, 21)
        Label577.TabIndex = 950
        Label577.Text = " "
        Label577.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label577, "13.23")
        '
        'Label578
        '
        Label578.BackColor = System.Drawing.Color.White
        Label578.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label578.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label578.Location = New System.Drawing.Point(321, 429)
        Label578.Name = "Label578"
        Label578.Size = New System.Drawing.Size(90, 21)
        Label578.TabIndex = 945
        Label578.Text = " "
        Label578.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label578, "13.18")
        '
        'Label579
        '
        Label579.BackColor = System.Drawing.Color.White
        Label579.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label579.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label579.Location = New System.Drawing.Point(321, 237)
        Label579.Name = "Label579"
        Label579.Size = New System.Drawing.Size(90, 21)
        Label579.TabIndex = 937
        Label579.Text = " "
        Label579.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label579, "13.10")
        '
        'Label580
        '
        Label580.BackColor = System.Drawing.Color.White
        Label580.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label580.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label580.Location = New System.Drawing.Point(321, 141)
        Label580.Name = "Label580"
        Label580.Size = New System.Drawing.Size(90, 21)
        Label580.TabIndex = 933
        Label580.Text = " "
        Label580.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label580, "13.06")
        '
        'Label581
        '
        Label581.BackColor = System.Drawing.Color.White
        Label581.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label581.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label581.Location = New System.Drawing.Point(882, 69)
        Label581.Name = "Label581"
        Label581.Size = New System.Drawing.Size(90, 21)
        Label581.TabIndex = 949
        Label581.Text = " "
        Label581.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label581, "13.22")
        '
        'Label582
        '
        Label582.BackColor = System.Drawing.Color.White
        Label582.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label582.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label582.Location = New System.Drawing.Point(321, 453)
        Label582.Name = "Label582"
        Label582.Size = New System.Drawing.Size(90, 21)
        Label582.TabIndex = 946
        Label582.Text = " "
        Label582.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label582, "13.19")
        '
        'Label583
        '
        Label583.BackColor = System.Drawing.Color.White
        Label583.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label583.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label583.Location = New System.Drawing.Point(321, 213)
        Label583.Name = "Label583"
        Label583.Size = New System.Drawing.Size(90, 21)
        Label583.TabIndex = 936
        Label583.Text = " "
        Label583.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label583, "13.09")
        '
        'Label584
        '
        Label584.BackColor = System.Drawing.Color.White
        Label584.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label584.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label584.Location = New System.Drawing.Point(321, 165)
        Label584.Name = "Label584"
        Label584.Size = New System.Drawing.Size(90, 21)
        Label584.TabIndex = 934
        Label584.Text = " "
        Label584.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label584, "13.07")
        '
        'Label585
        '
        Label585.BackColor = System.Drawing.Color.White
        Label585.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label585.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label585.Location = New System.Drawing.Point(882, 45)
        Label585.Name = "Label585"
        Label585.Size = New System.Drawing.Size(90, 21)
        Label585.TabIndex = 948
        Label585.Text = " "
        Label585.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label585, "13.21")
        '
        'Label586
        '
        Label586.BackColor = System.Drawing.Color.White
        Label586.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label586.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label586.Location = New System.Drawing.Point(882, 21)
        Label586.Name = "Label586"
        Label586.Size = New System.Drawing.Size(90, 21)
        Label586.TabIndex = 947
        Label586.Text = " "
        Label586.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label586, "13.20")
        '
        'Label587
        '
        Label587.BackColor = System.Drawing.Color.White
        Label587.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label587.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label587.Location = New System.Drawing.Point(321, 189)
        Label587.Name = "Label587"
        Label587.Size = New System.Drawing.Size(90, 21)
        Label587.TabIndex = 935
        Label587.Text = " "
        Label587.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Label587, "13.08")
        '
        'Label588
        '
        Label588.AutoEllipsis = True
        Label588.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label588.Location = New System.Drawing.Point(25, 25)
        Label588.Name = "Label588"
        Label588.Size = New System.Drawing.Size(290, 13)
        Label588.TabIndex = 827
        Label588.Text = "Burner Modulation Rate (%)"
        ToolTipPar.SetToolTip(Label588, "13.01")
        '
        'Label589
        '
        Label589.AutoEllipsis = True
        Label589.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label589.Location = New System.Drawing.Point(25, 337)
        Label589.Name = "Label589"
        Label589.Size = New System.Drawing.Size(290, 13)
        Label589.TabIndex = 853
        Label589.Text = "V3AE1 Dosing Pump"
        ToolTipPar.SetToolTip(Label589, "13.14")
        '
        'Label590
        '
        Label590.AutoEllipsis = True
        Label590.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label590.Location = New System.Drawing.Point(25, 313)
        Label590.Name = "Label590"
        Label590.Size = New System.Drawing.Size(290, 13)
        Label590.TabIndex = 851
        Label590.Text = "V2BE1 Acoustic Alarm"
        ToolTipPar.SetToolTip(Label590, "13.13")
        '
        'Label591
        '
        Label591.AutoEllipsis = True
        Label591.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label591.Location = New System.Drawing.Point(25, 49)
        Label591.Name = "Label591"
        Label591.Size = New System.Drawing.Size(290, 13)
        Label591.TabIndex = 829
        Label591.Text = "Pump 1 Modulation Rate (%) "
        ToolTipPar.SetToolTip(Label591, "13.02")
        '
        'Label592
        '
        Label592.AutoEllipsis = True
        Label592.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label592.Location = New System.Drawing.Point(586, 145)
        Label592.Name = "Label592"
        Label592.Size = New System.Drawing.Size(291, 13)
        Label592.TabIndex = 875
        Label592.Text = "Soft Start in corso"
        ToolTipPar.SetToolTip(Label592, "13.25")
        '
        'Label593
        '
        Label593.AutoEllipsis = True
        Label593.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label593.Location = New System.Drawing.Point(25, 361)
        Label593.Name = "Label593"
        Label593.Size = New System.Drawing.Size(290, 13)
        Label593.TabIndex = 855
        Label593.Text = "V3BE1 Economizer Pump"
        ToolTipPar.SetToolTip(Label593, "13.15")
        '
        'Label594
        '
        Label594.AutoEllipsis = True
        Label594.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label594.Location = New System.Drawing.Point(25, 289)
        Label594.Name = "Label594"
        Label594.Size = New System.Drawing.Size(290, 13)
        Label594.TabIndex = 849
        Label594.Text = "V2AE1 TDS Valve"
        ToolTipPar.SetToolTip(Label594, "13.12")
        '
        'Label595
        '
        Label595.AutoEllipsis = True
        Label595.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label595.Location = New System.Drawing.Point(25, 73)
        Label595.Name = "Label595"
        Label595.Size = New System.Drawing.Size(290, 13)
        Label595.TabIndex = 831
        Label595.Text = "Pump 2 Modulation Rate (%) "
        ToolTipPar.SetToolTip(Label595, "13.03")
        '
        'Label596
        '
        Label596.AutoEllipsis = True
        Label596.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label596.Location = New System.Drawing.Point(586, 121)
        Label596.Name = "Label596"
        Label596.Size = New System.Drawing.Size(291, 13)
        Label596.TabIndex = 873
        Label596.Text = "Software Power"
        ToolTipPar.SetToolTip(Label596, "13.24")
        '
        'Label597
        '
        Label597.AutoEllipsis = True
        Label597.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label597.Location = New System.Drawing.Point(25, 385)
        Label597.Name = "Label597"
        Label597.Size = New System.Drawing.Size(290, 13)
        Label597.TabIndex = 857
        Label597.Text = "OT1E2 Output (%)"
        ToolTipPar.SetToolTip(Label597, "13.16")
        '
        'Label598
        '
        Label598.AutoEllipsis = True
        Label598.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label598.Location = New System.Drawing.Point(25, 265)
        Label598.Name = "Label598"
        Label598.Size = New System.Drawing.Size(290, 13)
        Label598.TabIndex = 847
        Label598.Text = "V1BE1 Pump 2"
        ToolTipPar.SetToolTip(Label598, "13.11")
        '
        'Label599
        '
        Label599.AutoEllipsis = True
        Label599.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label599.Location = New System.Drawing.Point(25, 97)
        Label599.Name = "Label599"
        Label599.Size = New System.Drawing.Size(290, 13)
        Label599.TabIndex = 833
        Label599.Text = "Feed Valve Modulation Rate (%)"
        ToolTipPar.SetToolTip(Label599, "13.04")
        '
        'Label600
        '
        Label600.AutoEllipsis = True
        Label600.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label600.Location = New System.Drawing.Point(586, 97)
        Label600.Name = "Label600"
        Label600.Size = New System.Drawing.Size(291, 13)
        Label600.TabIndex = 871
        Label600.Text = "Steam Valve Modulation Rate (%)"
        ToolTipPar.SetToolTip(Label600, "13.23")
        '
        'Label601
        '
        Label601.AutoEllipsis = True
        Label601.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label601.Location = New System.Drawing.Point(25, 409)
        Label601.Name = "Label601"
        Label601.Size = New System.Drawing.Size(290, 13)
        Label601.TabIndex = 859
        Label601.Text = "V1AE2 Dosing Pump"
        ToolTipPar.SetToolTip(Label601, "13.17")
        '
        'Label602
        '
        Label602.AutoEllipsis = True
        Label602.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label602.Location = New System.Drawing.Point(25, 241)
        Label602.Name = "Label602"
        Label602.Size = New System.Drawing.Size(290, 13)
        Label602.TabIndex = 845
        Label602.Text = "V1AE1 Pump 1"
        ToolTipPar.SetToolTip(Label602, "13.10")
        '
        'Label603
        '
        Label603.AutoEllipsis = True
        Label603.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label603.Location = New System.Drawing.Point(25, 121)
        Label603.Name = "Label603"
        Label603.Size = New System.Drawing.Size(290, 13)
        Label603.TabIndex = 835
        Label603.Text = "T1-T2 Burner Consent Status"
        ToolTipPar.SetToolTip(Label603, "13.05")
        '
        'Label604
        '
        Label604.AutoEllipsis = True
        Label604.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label604.Location = New System.Drawing.Point(586, 73)
        Label604.Name = "Label604"
        Label604.Size = New System.Drawing.Size(291, 13)
        Label604.TabIndex = 869
        Label604.Text = "V3BE2 Out"
        ToolTipPar.SetToolTip(Label604, "13.22")
        '
        'Label605
        '
        Label605.AutoEllipsis = True
        Label605.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label605.Location = New System.Drawing.Point(25, 433)
        Label605.Name = "Label605"
        Label605.Size = New System.Drawing.Size(290, 13)
        Label605.TabIndex = 861
        Label605.Text = "V1BE2 Out"
        ToolTipPar.SetToolTip(Label605, "13.18")
        '
        'Label606
        '
        Label606.AutoEllipsis = True
        Label606.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label606.Location = New System.Drawing.Point(25, 217)
        Label606.Name = "Label606"
        Label606.Size = New System.Drawing.Size(290, 13)
        Label606.TabIndex = 843
        Label606.Text = "R2 Purge Valve"
        ToolTipPar.SetToolTip(Label606, "13.09")
        '
        'Label607
        '
        Label607.AutoEllipsis = True
        Label607.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label607.Location = New System.Drawing.Point(25, 145)
        Label607.Name = "Label607"
        Label607.Size = New System.Drawing.Size(290, 13)
        Label607.TabIndex = 837
        Label607.Text = "T6-T7 Status"
        ToolTipPar.SetToolTip(Label607, "13.06")
        '
        'Label608
        '
        Label608.AutoEllipsis = True
        Label608.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label608.Location = New System.Drawing.Point(586, 49)
        Label608.Name = "Label608"
        Label608.Size = New System.Drawing.Size(291, 13)
        Label608.TabIndex = 867
        Label608.Text = "V3AE2 Out"
        ToolTipPar.SetToolTip(Label608, "13.21")
        '
        'Label609
        '
        Label609.AutoEllipsis = True
        Label609.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label609.Location = New System.Drawing.Point(25, 457)
        Label609.Name = "Label609"
        Label609.Size = New System.Drawing.Size(290, 13)
        Label609.TabIndex = 863
        Label609.Text = "V2AE2 Out"
        ToolTipPar.SetToolTip(Label609, "13.19")
        '
        'Label610
        '
        Label610.AutoEllipsis = True
        Label610.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label610.Location = New System.Drawing.Point(25, 193)
        Label610.Name = "Label610"
        Label610.Size = New System.Drawing.Size(290, 13)
        Label610.TabIndex = 841
        Label610.Text = "R1 Generic Alarm"
        ToolTipPar.SetToolTip(Label610, "13.08")
        '
        'Label611
        '
        Label611.AutoEllipsis = True
        Label611.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label611.Location = New System.Drawing.Point(25, 169)
        Label611.Name = "Label611"
        Label611.Size = New System.Drawing.Size(290, 13)
        Label611.TabIndex = 839
        Label611.Text = "T6-T8 Status"
        ToolTipPar.SetToolTip(Label611, "13.07")
        '
        'Label612
        '
        Label612.AutoEllipsis = True
        Label612.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label612.Location = New System.Drawing.Point(586, 25)
        Label612.Name = "Label612"
        Label612.Size = New System.Drawing.Size(291, 13)
        Label612.TabIndex = 865
        Label612.Text = "V2BE2 Out"
        ToolTipPar.SetToolTip(Label612, "13.20")
        '
        'Label53
        '
        Label53.AutoEllipsis = True
        Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.Location = New System.Drawing.Point(486, 389)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(286, 13)
        Label53.TabIndex = 1148
        Label53.Text = "---"
        ToolTipPar.SetToolTip(Label53, "12.30")
        '
        'Label62
        '
        Label62.AutoEllipsis = True
        Label62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.Location = New System.Drawing.Point(486, 365)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(286, 13)
        Label62.TabIndex = 1147
        Label62.Text = "---"
        ToolTipPar.SetToolTip(Label62, "12.29")
        '
        'Label105
        '
        Label105.AutoEllipsis = True
        Label105.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label105.Location = New System.Drawing.Point(486, 341)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(286, 13)
        Label105.TabIndex = 1146
        Label105.Text = "---"
        ToolTipPar.SetToolTip(Label105, "12.28")
        '
        'Label107
        '
        Label107.AutoEllipsis = True
        Label107.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label107.Location = New System.Drawing.Point(486, 317)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(286, 13)
        Label107.TabIndex = 1145
        Label107.Text = "---"
        ToolTipPar.SetToolTip(Label107, "12.27")
        '
        'Label109
        '
        Label109.AutoEllipsis = True
        Label109.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label109.Location = New System.Drawing.Point(486, 293)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(286, 13)
        Label109.TabIndex = 1144
        Label109.Text = "---"
        ToolTipPar.SetToolTip(Label109, "12.26")
        '
        'Label111
        '
        Label111.AutoEllipsis = True
        Label111.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label111.Location = New System.Drawing.Point(486, 269)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(286, 13)
        Label111.TabIndex = 1143
        Label111.Text = "---"
        ToolTipPar.SetToolTip(Label111, "12.25")
        '
        'Label113
        '
        Label113.AutoEllipsis = True
        Label113.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label113.Location = New System.Drawing.Point(486, 245)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(286, 13)
        Label113.TabIndex = 1142
        Label113.Text = "---"
        ToolTipPar.SetToolTip(Label113, "12.24")
        '
        'Label115
        '
        Label115.AutoEllipsis = True
        Label115.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label115.Location = New System.Drawing.Point(486, 221)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(286, 13)
        Label115.TabIndex = 1141
        Label115.Text = "---"
        ToolTipPar.SetToolTip(Label115, "12.23")
        '
        'Label117
        '
        Label117.AutoEllipsis = True
        Label117.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label117.Location = New System.Drawing.Point(486, 197)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(286, 13)
        Label117.TabIndex = 1140
        Label117.Text = "---"
        ToolTipPar.SetToolTip(Label117, "12.22")
        '
        'Label119
        '
        Label119.AutoEllipsis = True
        Label119.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label119.Location = New System.Drawing.Point(486, 173)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(286, 13)
        Label119.TabIndex = 1139
        Label119.Text = "---"
        ToolTipPar.SetToolTip(Label119, "12.21")
        '
        'Label121
        '
        Label121.AutoEllipsis = True
        Label121.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label121.Location = New System.Drawing.Point(486, 149)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(286, 13)
        Label121.TabIndex = 1138
        Label121.Text = "---"
        ToolTipPar.SetToolTip(Label121, "12.20")
        '
        'Label123
        '
        Label123.AutoEllipsis = True
        Label123.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label123.Location = New System.Drawing.Point(15, 53)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(294, 13)
        Label123.TabIndex = 1119
        Label123.Text = "---"
        ToolTipPar.SetToolTip(Label123, "12.01")
        '
        'Label125
        '
        Label125.AutoEllipsis = True
        Label125.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label125.Location = New System.Drawing.Point(15, 365)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(294, 13)
        Label125.TabIndex = 1132
        Label125.Text = "---"
        ToolTipPar.SetToolTip(Label125, "12.14")
        '
        'Label127
        '
        Label127.AutoEllipsis = True
        Label127.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label127.Location = New System.Drawing.Point(15, 341)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(294, 13)
        Label127.TabIndex = 1131
        Label127.Text = "---"
        ToolTipPar.SetToolTip(Label127, "12.13")
        '
        'Label129
        '
        Label129.AutoEllipsis = True
        Label129.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label129.Location = New System.Drawing.Point(15, 77)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(294, 13)
        Label129.TabIndex = 1120
        Label129.Text = "---"
        ToolTipPar.SetToolTip(Label129, "12.02")
        '
        'Label131
        '
        Label131.AutoEllipsis = True
        Label131.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label131.Location = New System.Drawing.Point(15, 389)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(294, 13)
        Label131.TabIndex = 1133
        Label131.Text = "---"
        ToolTipPar.SetToolTip(Label131, "12.15")
        '
        'Label133
        '
        Label133.AutoEllipsis = True
        Label133.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label133.Location = New System.Drawing.Point(15, 317)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(294, 13)
        Label133.TabIndex = 1130
        Label133.Text = "---"
        ToolTipPar.SetToolTip(Label133, "12.12")
        '
        'Label135
        '
        Label135.AutoEllipsis = True
        Label135.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label135.Location = New System.Drawing.Point(15, 101)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(294, 13)
        Label135.TabIndex = 1121
        Label135.Text = "---"
        ToolTipPar.SetToolTip(Label135, "12.03")
        '
        'Label141
        '
        Label141.AutoEllipsis = True
        Label141.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label141.Location = New System.Drawing.Point(486, 49)
        Label141.Name = "Label141"
        Label141.Size = New System.Drawing.Size(294, 13)
        Label141.TabIndex = 1134
        Label141.Text = "---"
        ToolTipPar.SetToolTip(Label141, "12.16")
        '
        'Label143
        '
        Label143.AutoEllipsis = True
        Label143.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label143.Location = New System.Drawing.Point(15, 293)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(294, 13)
        Label143.TabIndex = 1129
        Label143.Text = "---"
        ToolTipPar.SetToolTip(Label143, "12.11")
        '
        'Label149
        '
        Label149.AutoEllipsis = True
        Label149.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label149.Location = New System.Drawing.Point(15, 125)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(294, 13)
        Label149.TabIndex = 1122
        Label149.Text = "---"
        ToolTipPar.SetToolTip(Label149, "12.04")
        '
        'Label175
        '
        Label175.AutoEllipsis = True
        Label175.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label175.Location = New System.Drawing.Point(486, 73)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(294, 13)
        Label175.TabIndex = 1135
        Label175.Text = "---"
        ToolTipPar.SetToolTip(Label175, "12.17")
        '
        'Label177
        '
        Label177.AutoEllipsis = True
        Label177.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label177.Location = New System.Drawing.Point(15, 269)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(294, 13)
        Label177.TabIndex = 1128
        Label177.Text = "---"
        ToolTipPar.SetToolTip(Label177, "12.10")
        '
        'Label179
        '
        Label179.AutoEllipsis = True
        Label179.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label179.Location = New System.Drawing.Point(15, 149)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(294, 13)
        Label179.TabIndex = 1123
        Label179.Text = "---"
        ToolTipPar.SetToolTip(Label179, "12.05")
        '
        'Label181
        '
        Label181.AutoEllipsis = True
        Label181.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label181.Location = New System.Drawing.Point(486, 97)
        Label181.Name = "Label181"
        Label181.Size = New System.Drawing.Size(294, 13)
        Label181.TabIndex = 1136
        Label181.Text = "---"
        ToolTipPar.SetToolTip(Label181, "12.18")
        '
        'Label185
        '
        Label185.AutoEllipsis = True
        Label185.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label185.Location = New System.Drawing.Point(15, 245)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(294, 13)
        Label185.TabIndex = 1127
        Label185.Text = "---"
        ToolTipPar.SetToolTip(Label185, "12.09")
        '
        'Label187
        '
        Label187.AutoEllipsis = True
        Label187.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label187.Location = New System.Drawing.Point(15, 173)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(294, 13)
        Label187.TabIndex = 1124
        Label187.Text = "---"
        ToolTipPar.SetToolTip(Label187, "12.06")
        '
        'Label190
        '
        Label190.AutoEllipsis = True
        Label190.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label190.Location = New System.Drawing.Point(486, 121)
        Label190.Name = "Label190"
        Label190.Size = New System.Drawing.Size(294, 13)
        Label190.TabIndex = 1137
        Label190.Text = "---"
        ToolTipPar.SetToolTip(Label190, "12.19")
        '
        'Label192
        '
        Label192.AutoEllipsis = True
        Label192.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
