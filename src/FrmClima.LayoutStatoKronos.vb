Partial Public Class FrmClima
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmClima))
        Me.L24_1.Size = New System.Drawing.Size(137, 19)
        Me.L24_1.TabIndex = 386
        Me.L24_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L13
        '
        Me.L13.AutoEllipsis = True
        Me.L13.BackColor = System.Drawing.Color.White
        Me.L13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L13.Location = New System.Drawing.Point(255, 312)
        Me.L13.Name = "L13"
        Me.L13.Size = New System.Drawing.Size(137, 19)
        Me.L13.TabIndex = 436
        Me.L13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L33
        '
        Me.L33.AutoEllipsis = True
        Me.L33.BackColor = System.Drawing.Color.White
        Me.L33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L33.Location = New System.Drawing.Point(636, 175)
        Me.L33.Name = "L33"
        Me.L33.Size = New System.Drawing.Size(137, 21)
        Me.L33.TabIndex = 384
        Me.L33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(15, 482)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(237, 15)
        Me.Label41.TabIndex = 434
        Me.Label41.Tag = "86"
        Me.Label41.Text = "Uscita program. F2"
        '
        'L32
        '
        Me.L32.AutoEllipsis = True
        Me.L32.BackColor = System.Drawing.Color.White
        Me.L32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L32.Location = New System.Drawing.Point(255, 291)
        Me.L32.Name = "L32"
        Me.L32.Size = New System.Drawing.Size(137, 19)
        Me.L32.TabIndex = 383
        Me.L32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L31
        '
        Me.L31.AutoEllipsis = True
        Me.L31.BackColor = System.Drawing.Color.White
        Me.L31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L31.Location = New System.Drawing.Point(255, 270)
        Me.L31.Name = "L31"
        Me.L31.Size = New System.Drawing.Size(137, 19)
        Me.L31.TabIndex = 382
        Me.L31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L30
        '
        Me.L30.AutoEllipsis = True
        Me.L30.BackColor = System.Drawing.Color.White
        Me.L30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L30.Location = New System.Drawing.Point(636, 152)
        Me.L30.Name = "L30"
        Me.L30.Size = New System.Drawing.Size(137, 21)
        Me.L30.TabIndex = 381
        Me.L30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoEllipsis = True
        Me.Label44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(15, 419)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(237, 15)
        Me.Label44.TabIndex = 431
        Me.Label44.Tag = "61"
        Me.Label44.Text = "Flussaostato"
        '
        'L29
        '
        Me.L29.AutoEllipsis = True
        Me.L29.BackColor = System.Drawing.Color.White
        Me.L29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L29.Location = New System.Drawing.Point(636, 106)
        Me.L29.Name = "L29"
        Me.L29.Size = New System.Drawing.Size(137, 21)
        Me.L29.TabIndex = 380
        Me.L29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(15, 398)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(237, 15)
        Me.Label45.TabIndex = 430
        Me.Label45.Tag = "60"
        Me.Label45.Text = "Valvola deviatrice"
        '
        'Label107
        '
        Me.Label107.AutoEllipsis = True
        Me.Label107.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(15, 20)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(237, 15)
        Me.Label107.TabIndex = 109
        Me.Label107.Tag = "70"
        Me.Label107.Text = "Data / Ora"
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(15, 440)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(237, 15)
        Me.Label46.TabIndex = 429
        Me.Label46.Tag = "63"
        Me.Label46.Text = "Pompa"
        '
        'Label47
        '
        Me.Label47.AutoEllipsis = True
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(15, 377)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(237, 15)
        Me.Label47.TabIndex = 428
        Me.Label47.Tag = "59"
        Me.Label47.Text = "Apertura miscelatrice (%)"
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(15, 356)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(237, 15)
        Me.Label48.TabIndex = 427
        Me.Label48.Tag = "58"
        Me.Label48.Text = "Cons. acqua cont. 3 (L)"
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(15, 335)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(237, 15)
        Me.Label49.TabIndex = 426
        Me.Label49.Tag = "57"
        Me.Label49.Text = "Cons. acqua fredda (L)"
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(15, 314)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(237, 15)
        Me.Label50.TabIndex = 425
        Me.Label50.Tag = "56"
        Me.Label50.Text = "Cons. acqua calda (L)"
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(15, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(237, 15)
        Me.Label26.TabIndex = 424
        Me.Label26.Tag = "49"
        Me.Label26.Text = "Temperatura riscaldamento  (°C)"
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(15, 125)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(237, 15)
        Me.Label28.TabIndex = 423
        Me.Label28.Tag = "50"
        Me.Label28.Text = "Temperatura sanitario  (°C)"
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(15, 146)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(237, 15)
        Me.Label32.TabIndex = 422
        Me.Label32.Tag = "51"
        Me.Label32.Text = "Temperatura esterna  (°C)"
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(15, 230)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(237, 15)
        Me.Label33.TabIndex = 421
        Me.Label33.Tag = "55"
        Me.Label33.Text = "Energia totale raffr. (kWh)"
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(15, 209)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(237, 15)
        Me.Label34.TabIndex = 420
        Me.Label34.Tag = "54"
        Me.Label34.Text = "Energia totale risc. (kWh)"
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(15, 188)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(237, 15)
        Me.Label35.TabIndex = 419
        Me.Label35.Tag = "53"
        Me.Label35.Text = "Portata totale (m3)"
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(15, 167)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(237, 15)
        Me.Label36.TabIndex = 418
        Me.Label36.Tag = "52"
        Me.Label36.Text = "Portata istantanea (m3/h)"
        '
        'Label37
        '
        Me.Label37.AutoEllipsis = True
        Me.Label37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(15, 83)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(237, 15)
        Me.Label37.TabIndex = 417
        Me.Label37.Tag = "48"
        Me.Label37.Text = "Temperatura ritorno primario  (°C)"
        '
        'Label72
        '
        Me.Label72.AutoEllipsis = True
        Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(15, 62)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(237, 15)
        Me.Label72.TabIndex = 416
        Me.Label72.Tag = "47"
        Me.Label72.Text = "Temperatura mandata primario (°C)"
        '
        'Label73
        '
        Me.Label73.AutoEllipsis = True
        Me.Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(15, 41)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(237, 15)
        Me.Label73.TabIndex = 415
        Me.Label73.Tag = "46"
        Me.Label73.Text = "Potenza istant. (kW)"
        '
        'Label74
        '
        Me.Label74.AutoEllipsis = True
        Me.Label74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(15, 461)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(237, 15)
        Me.Label74.TabIndex = 414
        Me.Label74.Tag = "85"
        Me.Label74.Text = "Uscita program. F1"
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(440, 41)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(192, 13)
        Me.Label38.TabIndex = 413
        Me.Label38.Tag = "44"
        Me.Label38.Text = "Contatto TA"
        '
        'L12
        '
        Me.L12.AutoEllipsis = True
        Me.L12.BackColor = System.Drawing.Color.White
        Me.L12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L12.Location = New System.Drawing.Point(255, 228)
        Me.L12.Name = "L12"
        Me.L12.Size = New System.Drawing.Size(137, 19)
        Me.L12.TabIndex = 412
        Me.L12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L11
        '
        Me.L11.AutoEllipsis = True
        Me.L11.BackColor = System.Drawing.Color.White
        Me.L11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L11.Location = New System.Drawing.Point(255, 207)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(137, 19)
        Me.L11.TabIndex = 411
        Me.L11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L10
        '
        Me.L10.AutoEllipsis = True
        Me.L10.BackColor = System.Drawing.Color.White
        Me.L10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L10.Location = New System.Drawing.Point(255, 186)
        Me.L10.Name = "L10"
        Me.L10.Size = New System.Drawing.Size(137, 19)
        Me.L10.TabIndex = 410
        Me.L10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L9
        '
        Me.L9.AutoEllipsis = True
        Me.L9.BackColor = System.Drawing.Color.White
        Me.L9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L9.Location = New System.Drawing.Point(255, 165)
        Me.L9.Name = "L9"
        Me.L9.Size = New System.Drawing.Size(137, 19)
        Me.L9.TabIndex = 409
        Me.L9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L8
        '
        Me.L8.AutoEllipsis = True
        Me.L8.BackColor = System.Drawing.Color.White
        Me.L8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L8.Location = New System.Drawing.Point(255, 144)
        Me.L8.Name = "L8"
        Me.L8.Size = New System.Drawing.Size(137, 19)
        Me.L8.TabIndex = 408
        Me.L8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L7
        '
        Me.L7.AutoEllipsis = True
        Me.L7.BackColor = System.Drawing.Color.White
        Me.L7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L7.Location = New System.Drawing.Point(255, 123)
        Me.L7.Name = "L7"
        Me.L7.Size = New System.Drawing.Size(137, 19)
        Me.L7.TabIndex = 407
        Me.L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L6
        '
        Me.L6.AutoEllipsis = True
        Me.L6.BackColor = System.Drawing.Color.White
        Me.L6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6.Location = New System.Drawing.Point(255, 102)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(137, 19)
        Me.L6.TabIndex = 406
        Me.L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L5
        '
        Me.L5.AutoEllipsis = True
        Me.L5.BackColor = System.Drawing.Color.White
        Me.L5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5.Location = New System.Drawing.Point(255, 81)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(137, 19)
        Me.L5.TabIndex = 405
        Me.L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L4
        '
        Me.L4.AutoEllipsis = True
        Me.L4.BackColor = System.Drawing.Color.White
        Me.L4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.Location = New System.Drawing.Point(255, 60)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(137, 19)
        Me.L4.TabIndex = 404
        Me.L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L3
        '
        Me.L3.AutoEllipsis = True
        Me.L3.BackColor = System.Drawing.Color.White
        Me.L3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.Location = New System.Drawing.Point(255, 39)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(137, 19)
        Me.L3.TabIndex = 403
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L2
        '
        Me.L2.AutoEllipsis = True
        Me.L2.BackColor = System.Drawing.Color.White
        Me.L2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.Location = New System.Drawing.Point(255, 459)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(137, 19)
        Me.L2.TabIndex = 402
        Me.L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1
        '
        Me.L1.AutoEllipsis = True
        Me.L1.BackColor = System.Drawing.Color.White
        Me.L1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.Location = New System.Drawing.Point(636, 37)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(137, 21)
        Me.L1.TabIndex = 401
        Me.L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TP3
        '
        Me.TP3.BackColor = System.Drawing.Color.Lavender
        Me.TP3.Controls.Add(Me.ButtonKL_L)
        Me.TP3.Controls.Add(Me.ButtonKL_I)
        Me.TP3.Controls.Add(Me.LabelCP14)
        Me.TP3.Controls.Add(Me.LabelCP7)
        Me.TP3.Controls.Add(Me.LabelCP13)
        Me.TP3.Controls.Add(Me.LabelCP12)
        Me.TP3.Controls.Add(Me.LabelCP6)
        Me.TP3.Controls.Add(Me.LabelCP5)
        Me.TP3.Controls.Add(Me.LabelCP11)
        Me.TP3.Controls.Add(Me.LabelCP10)
        Me.TP3.Controls.Add(Me.LabelCP9)
        Me.TP3.Controls.Add(Me.LabelCP8)
        Me.TP3.Controls.Add(Me.LabelCP4)
        Me.TP3.Controls.Add(Me.LabelCP3)
        Me.TP3.Controls.Add(Me.LabelCP2)
        Me.TP3.Controls.Add(Me.LabelCP1)
        Me.TP3.Controls.Add(Me.ButtonKPO_L)
        Me.TP3.Controls.Add(Me.ButtonKPO_I)
        Me.TP3.Controls.Add(Me.ButtonKM)
        Me.TP3.Controls.Add(Me.ButtonKS)
        Me.TP3.Controls.Add(Me.ButtonKA)
        Me.TP3.Controls.Add(Me.GB_Zona2)
        Me.TP3.Controls.Add(Me.ButtonKL)
        Me.TP3.Controls.Add(Me.GB_Zona1)
        Me.TP3.Controls.Add(Me.ButtonKI)
        Me.TP3.Controls.Add(Me.GB_Generale)
        Me.TP3.Controls.Add(Me.StatusStrip2)
        Me.TP3.Controls.Add(Me.Label181)
        Me.TP3.Controls.Add(Me.StatusStrip1)
        Me.TP3.Controls.Add(Me.LabelP1)
        Me.TP3.Controls.Add(Me.P_SK)
        Me.TP3.Controls.Add(Me.Panel2)
        Me.TP3.Location = New System.Drawing.Point(4, 22)
        Me.TP3.Name = "TP3"
        Me.TP3.Size = New System.Drawing.Size(951, 605)
        Me.TP3.TabIndex = 3
        Me.TP3.Text = "Kronos"
        '
        'ButtonKL_L
        '
        Me.ButtonKL_L.AccessibleDescription = "3"
        Me.ButtonKL_L.AutoEllipsis = True
        Me.ButtonKL_L.Image = CType(resources.GetObject("ButtonKL_L.Image"), System.Drawing.Image)
        Me.ButtonKL_L.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonKL_L.Location = New System.Drawing.Point(254, 560)
        Me.ButtonKL_L.Name = "ButtonKL_L"
        Me.ButtonKL_L.Size = New System.Drawing.Size(200, 24)
        Me.ButtonKL_L.TabIndex = 545
        Me.ButtonKL_L.Tag = "92"
        Me.ButtonKL_L.Text = "LEGGI LIMITI"
        Me.ButtonKL_L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonKL_L.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonKL_L.UseVisualStyleBackColor = True
        '
        'ButtonKL_I
        '
        Me.ButtonKL_I.AccessibleDescription = "3"
        Me.ButtonKL_I.AutoEllipsis = True
        Me.ButtonKL_I.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonKL_I.Image = CType(resources.GetObject("ButtonKL_I.Image"), System.Drawing.Image)
        Me.ButtonKL_I.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonKL_I.Location = New System.Drawing.Point(687, 560)
        Me.ButtonKL_I.Name = "ButtonKL_I"
        Me.ButtonKL_I.Size = New System.Drawing.Size(200, 24)
        Me.ButtonKL_I.TabIndex = 544
        Me.ButtonKL_I.Tag = "111"
        Me.ButtonKL_I.Text = "INVIA LIMITI + PROGRAMMI"
        Me.ButtonKL_I.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonKL_I.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonKL_I.UseVisualStyleBackColor = True
        '
        'LabelCP14
        '
        Me.LabelCP14.AutoEllipsis = True
        Me.LabelCP14.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP14.Location = New System.Drawing.Point(67, 529)
        Me.LabelCP14.Name = "LabelCP14"
        Me.LabelCP14.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP14.TabIndex = 542
        Me.LabelCP14.Tag = "134"
        Me.LabelCP14.Text = "Domenica"
        Me.LabelCP14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP14.Visible = False
        '
        'LabelCP7
        '
        Me.LabelCP7.AutoEllipsis = True
        Me.LabelCP7.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP7.Location = New System.Drawing.Point(67, 362)
        Me.LabelCP7.Name = "LabelCP7"
        Me.LabelCP7.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP7.TabIndex = 541
        Me.LabelCP7.Tag = "134"
        Me.LabelCP7.Text = "Domenica"
        Me.LabelCP7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP13
        '
        Me.LabelCP13.AutoEllipsis = True
        Me.LabelCP13.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP13.Location = New System.Drawing.Point(67, 507)
        Me.LabelCP13.Name = "LabelCP13"
        Me.LabelCP13.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP13.TabIndex = 540
        Me.LabelCP13.Tag = "133"
        Me.LabelCP13.Text = "Sabato"
        Me.LabelCP13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP13.Visible = False
        '
        'LabelCP12
        '
        Me.LabelCP12.AutoEllipsis = True
        Me.LabelCP12.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP12.Location = New System.Drawing.Point(67, 485)
        Me.LabelCP12.Name = "LabelCP12"
        Me.LabelCP12.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP12.TabIndex = 539
        Me.LabelCP12.Tag = "132"
        Me.LabelCP12.Text = "Venerdì"
        Me.LabelCP12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP12.Visible = False
        '
        'LabelCP6
        '
        Me.LabelCP6.AutoEllipsis = True
        Me.LabelCP6.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP6.Location = New System.Drawing.Point(67, 340)
        Me.LabelCP6.Name = "LabelCP6"
        Me.LabelCP6.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP6.TabIndex = 538
        Me.LabelCP6.Tag = "133"
        Me.LabelCP6.Text = "Sabato"
        Me.LabelCP6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP5
        '
        Me.LabelCP5.AutoEllipsis = True
        Me.LabelCP5.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP5.Location = New System.Drawing.Point(67, 318)
        Me.LabelCP5.Name = "LabelCP5"
        Me.LabelCP5.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP5.TabIndex = 537
        Me.LabelCP5.Tag = "132"
        Me.LabelCP5.Text = "Venerdì"
        Me.LabelCP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP11
        '
        Me.LabelCP11.AutoEllipsis = True
        Me.LabelCP11.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP11.Location = New System.Drawing.Point(67, 463)
        Me.LabelCP11.Name = "LabelCP11"
        Me.LabelCP11.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP11.TabIndex = 536
        Me.LabelCP11.Tag = "131"
        Me.LabelCP11.Text = "Giovedì"
        Me.LabelCP11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP11.Visible = False
        '
        'LabelCP10
        '
        Me.LabelCP10.AutoEllipsis = True
        Me.LabelCP10.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP10.Location = New System.Drawing.Point(67, 441)
        Me.LabelCP10.Name = "LabelCP10"
        Me.LabelCP10.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP10.TabIndex = 535
        Me.LabelCP10.Tag = "130"
        Me.LabelCP10.Text = "Mercoledì"
        Me.LabelCP10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP10.Visible = False
        '
        'LabelCP9
        '
        Me.LabelCP9.AutoEllipsis = True
        Me.LabelCP9.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP9.Location = New System.Drawing.Point(67, 419)
        Me.LabelCP9.Name = "LabelCP9"
        Me.LabelCP9.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP9.TabIndex = 534
        Me.LabelCP9.Tag = "129"
        Me.LabelCP9.Text = "Martedì"
        Me.LabelCP9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP9.Visible = False
        '
        'LabelCP8
        '
        Me.LabelCP8.AutoEllipsis = True
        Me.LabelCP8.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP8.Location = New System.Drawing.Point(67, 397)
        Me.LabelCP8.Name = "LabelCP8"
        Me.LabelCP8.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP8.TabIndex = 533
        Me.LabelCP8.Tag = "128"
        Me.LabelCP8.Text = "Lunedì"
        Me.LabelCP8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP8.Visible = False
        '
        'LabelCP4
        '
        Me.LabelCP4.AutoEllipsis = True
        Me.LabelCP4.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP4.Location = New System.Drawing.Point(67, 296)
        Me.LabelCP4.Name = "LabelCP4"
        Me.LabelCP4.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP4.TabIndex = 532
        Me.LabelCP4.Tag = "131"
        Me.LabelCP4.Text = "Giovedì"
        Me.LabelCP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP3
        '
        Me.LabelCP3.AutoEllipsis = True
        Me.LabelCP3.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP3.Location = New System.Drawing.Point(67, 274)
        Me.LabelCP3.Name = "LabelCP3"
        Me.LabelCP3.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP3.TabIndex = 531
        Me.LabelCP3.Tag = "130"
        Me.LabelCP3.Text = "Mercoledì"
        Me.LabelCP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP2
        '
        Me.LabelCP2.AutoEllipsis = True
        Me.LabelCP2.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP2.Location = New System.Drawing.Point(67, 252)
        Me.LabelCP2.Name = "LabelCP2"
        Me.LabelCP2.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP2.TabIndex = 530
        Me.LabelCP2.Tag = "129"
        Me.LabelCP2.Text = "Martedì"
        Me.LabelCP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP1
        '
        Me.LabelCP1.AutoEllipsis = True
        Me.LabelCP1.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP1.Location = New System.Drawing.Point(67, 230)
        Me.LabelCP1.Name = "LabelCP1"
        Me.LabelCP1.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP1.TabIndex = 529
        Me.LabelCP1.Tag = "128"
        Me.LabelCP1.Text = "Lunedì"
        Me.LabelCP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonKPO_L
        '
        Me.ButtonKPO_L.AccessibleDescription = "0"
        Me.ButtonKPO_L.AutoEllipsis = True
        Me.ButtonKPO_L.Image = CType(resources.GetObject("ButtonKPO_L.Image"), System.Drawing.Image)
        Me.ButtonKPO_L.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonKPO_L.Location = New System.Drawing.Point(45, 560)
        Me.ButtonKPO_L.Name = "ButtonKPO_L"
        Me.ButtonKPO_L.Size = New System.Drawing.Size(200, 24)
        Me.ButtonKPO_L.TabIndex = 528
        Me.ButtonKPO_L.Tag = "91"
        Me.ButtonKPO_L.Text = "LEGGI PROGRAMMI"
        Me.ButtonKPO_L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonKPO_L.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonKPO_L.UseVisualStyleBackColor = True
        '
        'ButtonKPO_I
        '
        Me.ButtonKPO_I.AccessibleDescription = "0"
        Me.ButtonKPO_I.AutoEllipsis = True
        Me.ButtonKPO_I.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonKPO_I.Image = CType(resources.GetObject("ButtonKPO_I.Image"), System.Drawing.Image)
        Me.ButtonKPO_I.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonKPO_I.Location = New System.Drawing.Point(478, 560)
        Me.ButtonKPO_I.Name = "ButtonKPO_I"
        Me.ButtonKPO_I.Size = New System.Drawing.Size(200, 24)
        Me.ButtonKPO_I.TabIndex = 527
        Me.ButtonKPO_I.Tag = "93"
        Me.ButtonKPO_I.Text = "INVIA PROGRAMMI"
        Me.ButtonKPO_I.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonKPO_I.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonKPO_I.UseVisualStyleBackColor = True
        '
        'ButtonKM
        '
        Me.ButtonKM.AutoEllipsis = True
        Me.ButtonKM.Image = CType(resources.GetObject("ButtonKM.Image"), System.Drawing.Image)
        Me.ButtonKM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonKM.Location = New System.Drawing.Point(46, 177)
        Me.ButtonKM.Name = "ButtonKM"
        Me.ButtonKM.Size = New System.Drawing.Size(100, 24)
        Me.ButtonKM.TabIndex = 523
        Me.ButtonKM.Tag = "39"
        Me.ButtonKM.Text = "MODIFICA"
        Me.ButtonKM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonKM.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonKM.UseVisualStyleBackColor = True
        '
        'ButtonKS
        '
        Me.ButtonKS.AutoEllipsis = True
        Me.ButtonKS.Enabled = False
        Me.ButtonKS.Image = CType(resources.GetObject("ButtonKS.Image"), System.Drawing.Image)
        Me.ButtonKS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonKS.Location = New System.Drawing.Point(416, 177)
        Me.ButtonKS.Name = "ButtonKS"
        Me.ButtonKS.Size = New System.Drawing.Size(100, 24)
        Me.ButtonKS.TabIndex = 526
        Me.ButtonKS.Tag = "41"
        Me.ButtonKS.Text = "SALVA"
        Me.ButtonKS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonKS.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonKS.UseVisualStyleBackColor = True
        '
        'ButtonKA
        '
        Me.ButtonKA.AutoEllipsis = True
        Me.ButtonKA.Enabled = False
        Me.ButtonKA.Image = CType(resources.GetObject("ButtonKA.Image"), System.Drawing.Image)
        Me.ButtonKA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonKA.Location = New System.Drawing.Point(231, 177)
        Me.ButtonKA.Name = "ButtonKA"
        Me.ButtonKA.Size = New System.Drawing.Size(100, 24)
        Me.ButtonKA.TabIndex = 525
        Me.ButtonKA.Tag = "40"
        Me.ButtonKA.Text = "ANNULLA"
        Me.ButtonKA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonKA.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonKA.UseVisualStyleBackColor = True
        '
        'GB_Zona2
        '
        Me.GB_Zona2.Controls.Add(Me.Label43)
        Me.GB_Zona2.Controls.Add(Me.DUDZ2)
        Me.GB_Zona2.Controls.Add(Me.NUD_TC_Est_Z2)
        Me.GB_Zona2.Controls.Add(Me.NumericUpDown7)
        Me.GB_Zona2.Controls.Add(Me.NumericUpDown6)
        Me.GB_Zona2.Controls.Add(Me.NUD_TC_Inv_Z2)
        Me.GB_Zona2.Controls.Add(Me.Label165)
        Me.GB_Zona2.Controls.Add(Me.Label166)
        Me.GB_Zona2.Controls.Add(Me.Label167)
        Me.GB_Zona2.Controls.Add(Me.Label168)
        Me.GB_Zona2.Controls.Add(Me.Label169)
        Me.GB_Zona2.Controls.Add(Me.Label170)
        Me.GB_Zona2.Controls.Add(Me.NUD_TR_Est_Z2)
        Me.GB_Zona2.Controls.Add(Me.NUD_TM_Z2)
        Me.GB_Zona2.Controls.Add(Me.NumericUpDown5)
        Me.GB_Zona2.Controls.Add(Me.NUD_OS_Z2)
        Me.GB_Zona2.Controls.Add(Me.NumericUpDown4)
        Me.GB_Zona2.Controls.Add(Me.NUD_TR_Inv_Z2)
        Me.GB_Zona2.Controls.Add(Me.NumericUpDown3)
        Me.GB_Zona2.Controls.Add(Me.NumericUpDown1)
        Me.GB_Zona2.Controls.Add(Me.NumericUpDown2)
        Me.GB_Zona2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Zona2.Location = New System.Drawing.Point(640, 10)
        Me.GB_Zona2.Name = "GB_Zona2"
        Me.GB_Zona2.Size = New System.Drawing.Size(300, 161)
        Me.GB_Zona2.TabIndex = 522
        Me.GB_Zona2.TabStop = False
        Me.GB_Zona2.Tag = "114"
        Me.GB_Zona2.Text = "Zona 2"
        '
        'Label43
        '
        Me.Label43.AutoEllipsis = True
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(14, 30)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(135, 13)
        Me.Label43.TabIndex = 513
        Me.Label43.Tag = "75"
        Me.Label43.Text = "Funzionamento"
        '
        'DUDZ2
        '
        Me.DUDZ2.BackColor = System.Drawing.Color.White
        Me.DUDZ2.Enabled = False
        Me.DUDZ2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUDZ2.Items.Add("Auto")
        Me.DUDZ2.Items.Add("Man")
        Me.DUDZ2.Items.Add("OFF")
        Me.DUDZ2.Location = New System.Drawing.Point(152, 26)
        Me.DUDZ2.Name = "DUDZ2"
        Me.DUDZ2.ReadOnly = True
        Me.DUDZ2.Size = New System.Drawing.Size(137, 20)
        Me.DUDZ2.TabIndex = 512
        Me.DUDZ2.Text = "OFF"
        Me.DUDZ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_TC_Est_Z2
        '
        Me.NUD_TC_Est_Z2.BackColor = System.Drawing.Color.White
        Me.NUD_TC_Est_Z2.DecimalPlaces = 1
        Me.NUD_TC_Est_Z2.Enabled = False
        Me.NUD_TC_Est_Z2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_TC_Est_Z2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_TC_Est_Z2.Location = New System.Drawing.Point(223, 87)
        Me.NUD_TC_Est_Z2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_TC_Est_Z2.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_TC_Est_Z2.Name = "NUD_TC_Est_Z2"
        Me.NUD_TC_Est_Z2.ReadOnly = True
        Me.NUD_TC_Est_Z2.Size = New System.Drawing.Size(66, 20)
        Me.NUD_TC_Est_Z2.TabIndex = 508
        Me.NUD_TC_Est_Z2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_TC_Est_Z2.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.BackColor = System.Drawing.Color.White
        Me.NumericUpDown7.DecimalPlaces = 1
        Me.NumericUpDown7.Enabled = False
        Me.NumericUpDown7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown7.Location = New System.Drawing.Point(-401, 131)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.ReadOnly = True
        Me.NumericUpDown7.Size = New System.Drawing.Size(66, 20)
        Me.NumericUpDown7.TabIndex = 505
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown7.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.BackColor = System.Drawing.Color.White
        Me.NumericUpDown6.DecimalPlaces = 1
        Me.NumericUpDown6.Enabled = False
        Me.NumericUpDown6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown6.Location = New System.Drawing.Point(-472, 131)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.ReadOnly = True
        Me.NumericUpDown6.Size = New System.Drawing.Size(66, 20)
        Me.NumericUpDown6.TabIndex = 504
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown6.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NUD_TC_Inv_Z2
        '
        Me.NUD_TC_Inv_Z2.BackColor = System.Drawing.Color.White
        Me.NUD_TC_Inv_Z2.DecimalPlaces = 1
        Me.NUD_TC_Inv_Z2.Enabled = False
        Me.NUD_TC_Inv_Z2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_TC_Inv_Z2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_TC_Inv_Z2.Location = New System.Drawing.Point(152, 87)
        Me.NUD_TC_Inv_Z2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_TC_Inv_Z2.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_TC_Inv_Z2.Name = "NUD_TC_Inv_Z2"
        Me.NUD_TC_Inv_Z2.ReadOnly = True
        Me.NUD_TC_Inv_Z2.Size = New System.Drawing.Size(66, 20)
        Me.NUD_TC_Inv_Z2.TabIndex = 507
        Me.NUD_TC_Inv_Z2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_TC_Inv_Z2.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label165
        '
        Me.Label165.AutoEllipsis = True
        Me.Label165.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(14, 91)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(136, 13)
        Me.Label165.TabIndex = 502
        Me.Label165.Tag = "116"
        Me.Label165.Text = "Temp. Comfort (°C)"
        '
        'Label166
        '
        Me.Label166.AutoEllipsis = True
        Me.Label166.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(14, 135)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(136, 13)
        Me.Label166.TabIndex = 501
        Me.Label166.Tag = "118"
        Me.Label166.Text = "Offest Sonda (K)"
        '
        'Label167
        '
        Me.Label167.AutoEllipsis = True
        Me.Label167.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(14, 113)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(136, 13)
        Me.Label167.TabIndex = 499
        Me.Label167.Tag = "117"
        Me.Label167.Text = "Temp. Ridotto (°C)"
        '
        'Label168
        '
        Me.Label168.AutoEllipsis = True
        Me.Label168.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(14, 52)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(136, 13)
        Me.Label168.TabIndex = 496
        Me.Label168.Tag = "115"
        Me.Label168.Text = "Temp. manuale (°C)"
        '
        'Label169
        '
        Me.Label169.AutoEllipsis = True
        Me.Label169.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(223, 73)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(66, 13)
        Me.Label169.TabIndex = 493
        Me.Label169.Tag = "24"
        Me.Label169.Text = "Estate"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.AutoEllipsis = True
        Me.Label170.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(149, 73)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(69, 13)
        Me.Label170.TabIndex = 492
        Me.Label170.Tag = "25"
        Me.Label170.Text = "Inverno"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_TR_Est_Z2
        '
        Me.NUD_TR_Est_Z2.BackColor = System.Drawing.Color.White
        Me.NUD_TR_Est_Z2.DecimalPlaces = 1
        Me.NUD_TR_Est_Z2.Enabled = False
        Me.NUD_TR_Est_Z2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_TR_Est_Z2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_TR_Est_Z2.Location = New System.Drawing.Point(223, 109)
        Me.NUD_TR_Est_Z2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_TR_Est_Z2.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_TR_Est_Z2.Name = "NUD_TR_Est_Z2"
        Me.NUD_TR_Est_Z2.ReadOnly = True
        Me.NUD_TR_Est_Z2.Size = New System.Drawing.Size(66, 20)
        Me.NUD_TR_Est_Z2.TabIndex = 490
        Me.NUD_TR_Est_Z2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_TR_Est_Z2.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NUD_TM_Z2
        '
        Me.NUD_TM_Z2.BackColor = System.Drawing.Color.White
        Me.NUD_TM_Z2.DecimalPlaces = 1
        Me.NUD_TM_Z2.Enabled = False
    End Sub

End Class
