Partial Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDegasatori))
        Me.NumericUpDownT29.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT28.AccessibleDescription = ""
        Me.NumericUpDownT28.AccessibleName = ""
        Me.NumericUpDownT28.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT28.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT28.InterceptArrowKeys = False
        Me.NumericUpDownT28.ItemsCP = New String() {"0=OFF", "1=Valvola vapore torretta gegasatore"}
        Me.NumericUpDownT28.Livello = 1
        Me.NumericUpDownT28.Location = New System.Drawing.Point(66, 116)
        Me.NumericUpDownT28.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT28.myB = 0
        Me.NumericUpDownT28.myDimValue = CType(1, Short)
        Me.NumericUpDownT28.myEnabled = False
        Me.NumericUpDownT28.myOffset = 0
        Me.NumericUpDownT28.myP = 0
        Me.NumericUpDownT28.Name = "NumericUpDownT28"
        Me.NumericUpDownT28.ReadOnly = True
        Me.NumericUpDownT28.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT28.TabIndex = 1092
        Me.NumericUpDownT28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT28.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT27.AccessibleDescription = ""
        Me.NumericUpDownT27.AccessibleName = ""
        Me.NumericUpDownT27.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT27.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT27.InterceptArrowKeys = False
        Me.NumericUpDownT27.ItemsCP = New String() {"0=OFF", "1=Mod. valvola/pompa carico acqua torretta"}
        Me.NumericUpDownT27.Livello = 1
        Me.NumericUpDownT27.Location = New System.Drawing.Point(66, 90)
        Me.NumericUpDownT27.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT27.myB = 0
        Me.NumericUpDownT27.myDimValue = CType(1, Short)
        Me.NumericUpDownT27.myEnabled = False
        Me.NumericUpDownT27.myOffset = 0
        Me.NumericUpDownT27.myP = 0
        Me.NumericUpDownT27.Name = "NumericUpDownT27"
        Me.NumericUpDownT27.ReadOnly = True
        Me.NumericUpDownT27.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT27.TabIndex = 1091
        Me.NumericUpDownT27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT27.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT26.AccessibleDescription = ""
        Me.NumericUpDownT26.AccessibleName = ""
        Me.NumericUpDownT26.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT26.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT26.InterceptArrowKeys = False
        Me.NumericUpDownT26.ItemsCP = New String() {"0=OFF", "1=Mod. valvola vapore inferiore degasatore"}
        Me.NumericUpDownT26.Livello = 1
        Me.NumericUpDownT26.Location = New System.Drawing.Point(66, 64)
        Me.NumericUpDownT26.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT26.myB = 0
        Me.NumericUpDownT26.myDimValue = CType(1, Short)
        Me.NumericUpDownT26.myEnabled = False
        Me.NumericUpDownT26.myOffset = 0
        Me.NumericUpDownT26.myP = 0
        Me.NumericUpDownT26.Name = "NumericUpDownT26"
        Me.NumericUpDownT26.ReadOnly = True
        Me.NumericUpDownT26.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT26.TabIndex = 1090
        Me.NumericUpDownT26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT26.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT25.AccessibleDescription = ""
        Me.NumericUpDownT25.AccessibleName = ""
        Me.NumericUpDownT25.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT25.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT25.InterceptArrowKeys = False
        Me.NumericUpDownT25.ItemsCP = New String() {"0=OFF", "1=Mod. valvola vapore torretta degasatore"}
        Me.NumericUpDownT25.Livello = 1
        Me.NumericUpDownT25.Location = New System.Drawing.Point(66, 38)
        Me.NumericUpDownT25.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT25.myB = 0
        Me.NumericUpDownT25.myDimValue = CType(1, Short)
        Me.NumericUpDownT25.myEnabled = False
        Me.NumericUpDownT25.myOffset = 0
        Me.NumericUpDownT25.myP = 0
        Me.NumericUpDownT25.Name = "NumericUpDownT25"
        Me.NumericUpDownT25.ReadOnly = True
        Me.NumericUpDownT25.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT25.TabIndex = 1089
        Me.NumericUpDownT25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT25.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TabPage_Porte.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_Porte.Controls.Add(Me.Label31)
        Me.TabPage_Porte.Controls.Add(Me.Label30)
        Me.TabPage_Porte.Controls.Add(Me.Label29)
        Me.TabPage_Porte.Controls.Add(Me.Label28)
        Me.TabPage_Porte.Controls.Add(Me.Label27)
        Me.TabPage_Porte.Controls.Add(Me.Label482)
        Me.TabPage_Porte.Controls.Add(Me.NumericUpDownT234)
        Me.TabPage_Porte.Controls.Add(Me.NumericUpDownT233)
        Me.TabPage_Porte.Controls.Add(Me.NumericUpDownT192)
        Me.TabPage_Porte.Controls.Add(Me.NumericUpDownT191)
        Me.TabPage_Porte.Controls.Add(Me.NumericUpDownT190)
        Me.TabPage_Porte.Controls.Add(Me.NumericUpDownT145)
        Me.TabPage_Porte.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_Porte.Name = "TabPage_Porte"
        Me.TabPage_Porte.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Porte.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_Porte.TabIndex = 0
        Me.TabPage_Porte.Text = "PORTE DI COMUNICAZIONE"
        Me.TabPage_ScaleOffset.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_ScaleOffset.Controls.Add(Me.NumericUpDownT39)
        Me.TabPage_ScaleOffset.Controls.Add(Me.Label36)
        Me.TabPage_ScaleOffset.Controls.Add(Me.Label35)
        Me.TabPage_ScaleOffset.Controls.Add(Me.Label34)
        Me.TabPage_ScaleOffset.Controls.Add(Me.Label33)
        Me.TabPage_ScaleOffset.Controls.Add(Me.Label32)
        Me.TabPage_ScaleOffset.Controls.Add(Me.Label69)
        Me.TabPage_ScaleOffset.Controls.Add(Me.NumericUpDownT38)
        Me.TabPage_ScaleOffset.Controls.Add(Me.NumericUpDownT37)
        Me.TabPage_ScaleOffset.Controls.Add(Me.NumericUpDownT36)
        Me.TabPage_ScaleOffset.Controls.Add(Me.NumericUpDownT35)
        Me.TabPage_ScaleOffset.Controls.Add(Me.NumericUpDownT251)
        Me.TabPage_ScaleOffset.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_ScaleOffset.Name = "TabPage_ScaleOffset"
        Me.TabPage_ScaleOffset.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_ScaleOffset.TabIndex = 2
        Me.TabPage_ScaleOffset.Text = "SCALE E OFFSET"
        Me.Tab_Operativi.BackColor = System.Drawing.Color.Lavender
        Me.Tab_Operativi.Controls.Add(Me.TabControl_OPE)
        Me.Tab_Operativi.Location = New System.Drawing.Point(4, 23)
        Me.Tab_Operativi.Name = "Tab_Operativi"
        Me.Tab_Operativi.Size = New System.Drawing.Size(906, 534)
        Me.Tab_Operativi.TabIndex = 2
        Me.Tab_Operativi.Tag = "3"
        Me.Tab_Operativi.Text = "OPERATIVI"
        Me.Tab_Operativi.UseVisualStyleBackColor = True
        Me.TabControl_OPE.Controls.Add(Me.TabPage_ConfDegasatore)
        Me.TabControl_OPE.Controls.Add(Me.TabPage_ConfAllarmi)
        Me.TabControl_OPE.Location = New System.Drawing.Point(4, 4)
        Me.TabControl_OPE.Name = "TabControl_OPE"
        Me.TabControl_OPE.SelectedIndex = 0
        Me.TabControl_OPE.Size = New System.Drawing.Size(898, 526)
        Me.TabControl_OPE.TabIndex = 0
        Me.TabControl_OPE.Tag = "22"
        Me.TabPage_ConfDegasatore.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_ConfDegasatore.Controls.Add(Me.LabelT92)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT56)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label53)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT55)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label52)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT54)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label51)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT53)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label50)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT52)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label49)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT51)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label48)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT50)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label47)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT49)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label46)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT48)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label45)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT47)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label44)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT46)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label43)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT45)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label42)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT44)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label41)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT43)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label40)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT42)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label39)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label38)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT41)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.NumericUpDownT40)
        Me.TabPage_ConfDegasatore.Controls.Add(Me.Label37)
        Me.TabPage_ConfDegasatore.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_ConfDegasatore.Name = "TabPage_ConfDegasatore"
        Me.TabPage_ConfDegasatore.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_ConfDegasatore.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_ConfDegasatore.TabIndex = 0
        Me.TabPage_ConfDegasatore.Text = "CONFIGURAZIONE DEGASATORE"
        Me.NumericUpDownT56.AccessibleDescription = ""
        Me.NumericUpDownT56.AccessibleName = ""
        Me.NumericUpDownT56.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT56.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT56.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT56.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT56.Livello = 2
        Me.NumericUpDownT56.Location = New System.Drawing.Point(444, 455)
        Me.NumericUpDownT56.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT56.myB = 0
        Me.NumericUpDownT56.myDimValue = CType(1, Short)
        Me.NumericUpDownT56.myEnabled = True
        Me.NumericUpDownT56.myOffset = 0
        Me.NumericUpDownT56.myP = 0
        Me.NumericUpDownT56.Name = "NumericUpDownT56"
        Me.NumericUpDownT56.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT56.TabIndex = 972
        Me.NumericUpDownT56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT56.Visible = False
        Me.TabPage_ConfAllarmi.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_ConfAllarmi.Controls.Add(Me.NumericUpDownT65)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.Label62)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.Label61)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.Label60)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.Label59)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.Label58)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.Label57)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.Label56)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.Label55)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.Label54)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.NumericUpDownT64)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.NumericUpDownT63)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.NumericUpDownT62)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.NumericUpDownT61)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.NumericUpDownT60)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.NumericUpDownT59)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.NumericUpDownT58)
        Me.TabPage_ConfAllarmi.Controls.Add(Me.NumericUpDownT57)
        Me.TabPage_ConfAllarmi.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.TabPage_ConfAllarmi.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_ConfAllarmi.Name = "TabPage_ConfAllarmi"
        Me.TabPage_ConfAllarmi.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_ConfAllarmi.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_ConfAllarmi.TabIndex = 1
        Me.TabPage_ConfAllarmi.Text = "CONFIGURAZIONE ALLARMI"
        Me.Tab_Informazione.BackColor = System.Drawing.Color.Lavender
        Me.Tab_Informazione.Controls.Add(Me.TabControl_INF)
        Me.Tab_Informazione.Location = New System.Drawing.Point(4, 23)
        Me.Tab_Informazione.Name = "Tab_Informazione"
        Me.Tab_Informazione.Size = New System.Drawing.Size(906, 534)
        Me.Tab_Informazione.TabIndex = 3
        Me.Tab_Informazione.Tag = "4"
        Me.Tab_Informazione.Text = "INFORMAZIONE"
        Me.Tab_Informazione.UseVisualStyleBackColor = True
        Me.TabControl_INF.Controls.Add(Me.TabPage_StatoIngressi)
        Me.TabControl_INF.Controls.Add(Me.TabPage_StatoUscite)
        Me.TabControl_INF.Controls.Add(Me.TabPage_Allarmi)
        Me.TabControl_INF.Controls.Add(Me.TabPage_StoricoAllarmi)
        Me.TabControl_INF.Controls.Add(Me.TabPage_Contatori)
        Me.TabControl_INF.Location = New System.Drawing.Point(4, 4)
        Me.TabControl_INF.Name = "TabControl_INF"
        Me.TabControl_INF.SelectedIndex = 0
        Me.TabControl_INF.Size = New System.Drawing.Size(898, 526)
        Me.TabControl_INF.TabIndex = 0
        Me.TabControl_INF.Tag = "29"
        Me.TabPage_StatoIngressi.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_StatoIngressi.Controls.Add(Me.LabelT93)
        Me.TabPage_StatoIngressi.Controls.Add(Me.Label104)
        Me.TabPage_StatoIngressi.Controls.Add(Me.LabelT5)
        Me.TabPage_StatoIngressi.Controls.Add(Me.Label68)
        Me.TabPage_StatoIngressi.Controls.Add(Me.LabelT2)
        Me.TabPage_StatoIngressi.Controls.Add(Me.Label67)
        Me.TabPage_StatoIngressi.Controls.Add(Me.Label66)
        Me.TabPage_StatoIngressi.Controls.Add(Me.LabelT4)
        Me.TabPage_StatoIngressi.Controls.Add(Me.Label65)
        Me.TabPage_StatoIngressi.Controls.Add(Me.LabelT21)
        Me.TabPage_StatoIngressi.Controls.Add(Me.LabelT1)
        Me.TabPage_StatoIngressi.Controls.Add(Me.Label64)
        Me.TabPage_StatoIngressi.Controls.Add(Me.Label63)
        Me.TabPage_StatoIngressi.Controls.Add(Me.LabelT3)
        Me.TabPage_StatoIngressi.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_StatoIngressi.Name = "TabPage_StatoIngressi"
        Me.TabPage_StatoIngressi.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_StatoIngressi.TabIndex = 3
        Me.TabPage_StatoIngressi.Text = "STATO INGRESSI"
        Me.TabPage_StatoUscite.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_StatoUscite.Controls.Add(Me.LabelT10)
        Me.TabPage_StatoUscite.Controls.Add(Me.Label76)
        Me.TabPage_StatoUscite.Controls.Add(Me.Label75)
        Me.TabPage_StatoUscite.Controls.Add(Me.Label74)
        Me.TabPage_StatoUscite.Controls.Add(Me.Label73)
        Me.TabPage_StatoUscite.Controls.Add(Me.Label72)
        Me.TabPage_StatoUscite.Controls.Add(Me.Label71)
        Me.TabPage_StatoUscite.Controls.Add(Me.Label70)
        Me.TabPage_StatoUscite.Controls.Add(Me.LabelT9)
        Me.TabPage_StatoUscite.Controls.Add(Me.LabelT8)
        Me.TabPage_StatoUscite.Controls.Add(Me.LabelT7)
        Me.TabPage_StatoUscite.Controls.Add(Me.LabelT6)
        Me.TabPage_StatoUscite.Controls.Add(Me.LabelT32)
        Me.TabPage_StatoUscite.Controls.Add(Me.LabelT47)
        Me.TabPage_StatoUscite.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_StatoUscite.Name = "TabPage_StatoUscite"
        Me.TabPage_StatoUscite.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_StatoUscite.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_StatoUscite.TabIndex = 4
        Me.TabPage_StatoUscite.Text = "STATO USCITE"
        Me.TabPage_Allarmi.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT43)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT44)
        Me.TabPage_Allarmi.Controls.Add(Me.Label93)
        Me.TabPage_Allarmi.Controls.Add(Me.Label92)
        Me.TabPage_Allarmi.Controls.Add(Me.Label91)
        Me.TabPage_Allarmi.Controls.Add(Me.Label90)
        Me.TabPage_Allarmi.Controls.Add(Me.Label89)
        Me.TabPage_Allarmi.Controls.Add(Me.Label88)
        Me.TabPage_Allarmi.Controls.Add(Me.Label87)
        Me.TabPage_Allarmi.Controls.Add(Me.Label86)
        Me.TabPage_Allarmi.Controls.Add(Me.Label85)
        Me.TabPage_Allarmi.Controls.Add(Me.Label84)
        Me.TabPage_Allarmi.Controls.Add(Me.Label83)
        Me.TabPage_Allarmi.Controls.Add(Me.Label82)
        Me.TabPage_Allarmi.Controls.Add(Me.Label81)
        Me.TabPage_Allarmi.Controls.Add(Me.Label80)
        Me.TabPage_Allarmi.Controls.Add(Me.Label79)
        Me.TabPage_Allarmi.Controls.Add(Me.Label78)
        Me.TabPage_Allarmi.Controls.Add(Me.Label642)
        Me.TabPage_Allarmi.Controls.Add(Me.Label77)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT41)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT42)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT39)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT40)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT37)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT38)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT35)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT36)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT33)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT34)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT30)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT31)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT28)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT29)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT26)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT27)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT24)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT25)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT22)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT23)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT19)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT20)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT17)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT18)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT15)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT16)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT13)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT14)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT11)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT12)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT295)
        Me.TabPage_Allarmi.Controls.Add(Me.LabelT83)
        Me.TabPage_Allarmi.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_Allarmi.Name = "TabPage_Allarmi"
        Me.TabPage_Allarmi.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Allarmi.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_Allarmi.TabIndex = 0
        Me.TabPage_Allarmi.Text = "ALLARMI"
        Me.Label642.AutoEllipsis = True
        Me.Label642.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label642.ForeColor = System.Drawing.Color.Blue
        Me.Label642.Location = New System.Drawing.Point(382, 23)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(61, 13)
        Me.Label642.TabIndex = 1265
        Me.Label642.Tag = "292"
        Me.Label642.Text = "counters"
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPage_StoricoAllarmi.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_StoricoAllarmi.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_StoricoAllarmi.Name = "TabPage_StoricoAllarmi"
        Me.TabPage_StoricoAllarmi.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_StoricoAllarmi.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_StoricoAllarmi.TabIndex = 1
        Me.TabPage_StoricoAllarmi.Text = "STORICO ALLARMI"
        Me.TabPage_Contatori.BackColor = System.Drawing.Color.Lavender
        Me.TabPage_Contatori.Controls.Add(Me.LabelT53)
        Me.TabPage_Contatori.Controls.Add(Me.Label101)
        Me.TabPage_Contatori.Controls.Add(Me.Label100)
        Me.TabPage_Contatori.Controls.Add(Me.Label99)
        Me.TabPage_Contatori.Controls.Add(Me.Label98)
        Me.TabPage_Contatori.Controls.Add(Me.Label97)
        Me.TabPage_Contatori.Controls.Add(Me.Label96)
        Me.TabPage_Contatori.Controls.Add(Me.Label95)
        Me.TabPage_Contatori.Controls.Add(Me.Label94)
        Me.TabPage_Contatori.Controls.Add(Me.LabelT52)
        Me.TabPage_Contatori.Controls.Add(Me.LabelT51)
        Me.TabPage_Contatori.Controls.Add(Me.LabelT50)
        Me.TabPage_Contatori.Controls.Add(Me.LabelT49)
        Me.TabPage_Contatori.Controls.Add(Me.LabelT48)
        Me.TabPage_Contatori.Controls.Add(Me.LabelT46)
        Me.TabPage_Contatori.Controls.Add(Me.LabelT45)
        Me.TabPage_Contatori.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_Contatori.Name = "TabPage_Contatori"
        Me.TabPage_Contatori.Size = New System.Drawing.Size(890, 499)
        Me.TabPage_Contatori.TabIndex = 2
        Me.TabPage_Contatori.Text = "CONTATORI"
        Me.Tab_Firmware.BackColor = System.Drawing.Color.Lavender
        Me.Tab_Firmware.Controls.Add(Me.GroupBoxFW)
        Me.Tab_Firmware.Location = New System.Drawing.Point(4, 23)
        Me.Tab_Firmware.Name = "Tab_Firmware"
        Me.Tab_Firmware.Size = New System.Drawing.Size(906, 534)
        Me.Tab_Firmware.TabIndex = 4
        Me.Tab_Firmware.Tag = "5"
        Me.Tab_Firmware.Text = "FIRMWARE"
        Me.GroupBoxFW.Controls.Add(Me.Label630)
        Me.GroupBoxFW.Controls.Add(Me.ButtonInviaFW)
        Me.GroupBoxFW.Controls.Add(Me.LabelFWN)
        Me.GroupBoxFW.Controls.Add(Me.ButtonSelectFW)
        Me.GroupBoxFW.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxFW.Location = New System.Drawing.Point(260, 202)
        Me.GroupBoxFW.Name = "GroupBoxFW"
        Me.GroupBoxFW.Size = New System.Drawing.Size(385, 131)
        Me.GroupBoxFW.TabIndex = 16
        Me.GroupBoxFW.TabStop = False
        Me.Label630.AutoSize = True
        Me.Label630.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label630.Location = New System.Drawing.Point(41, 40)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(62, 16)
        Me.Label630.TabIndex = 36
        Me.Label630.Tag = ""
        Me.Label630.Text = "Nome file"
        Me.ButtonInviaFW.Enabled = False
        Me.ButtonInviaFW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInviaFW.Image = CType(resources.GetObject("ButtonInviaFW.Image"), System.Drawing.Image)
        Me.ButtonInviaFW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonInviaFW.Location = New System.Drawing.Point(256, 59)
        Me.ButtonInviaFW.Name = "ButtonInviaFW"
        Me.ButtonInviaFW.Size = New System.Drawing.Size(85, 22)
        Me.ButtonInviaFW.TabIndex = 5
        Me.ButtonInviaFW.Tag = "32"
        Me.ButtonInviaFW.Text = "INVIA"
        Me.ButtonInviaFW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInviaFW.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonInviaFW.UseVisualStyleBackColor = True
        Me.LabelFWN.BackColor = System.Drawing.Color.White
        Me.LabelFWN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFWN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFWN.Location = New System.Drawing.Point(43, 59)
        Me.LabelFWN.Name = "LabelFWN"
        Me.LabelFWN.Size = New System.Drawing.Size(174, 21)
        Me.LabelFWN.TabIndex = 8
        Me.LabelFWN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSelectFW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelectFW.Location = New System.Drawing.Point(223, 59)
        Me.ButtonSelectFW.Name = "ButtonSelectFW"
        Me.ButtonSelectFW.Size = New System.Drawing.Size(27, 22)
        Me.ButtonSelectFW.TabIndex = 1
        Me.ButtonSelectFW.Text = "..."
        Me.ButtonSelectFW.UseVisualStyleBackColor = True
        Me.PanelButton.Controls.Add(Me.ButtonL)
        Me.PanelButton.Controls.Add(Me.ButtonOF)
        Me.PanelButton.Controls.Add(Me.ButtonM)
        Me.PanelButton.Controls.Add(Me.ButtonSF)
        Me.PanelButton.Controls.Add(Me.ButtonA)
        Me.PanelButton.Controls.Add(Me.ButtonIsel)
        Me.PanelButton.Controls.Add(Me.ButtonS)
        Me.PanelButton.Controls.Add(Me.ButtonIall)
        Me.PanelButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelButton.Location = New System.Drawing.Point(0, 591)
        Me.PanelButton.Name = "PanelButton"
        Me.PanelButton.Size = New System.Drawing.Size(912, 39)
        Me.PanelButton.TabIndex = 966
        Me.ButtonL.AutoEllipsis = True
        Me.ButtonL.BackColor = System.Drawing.Color.White
        Me.ButtonL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonL.Image = CType(resources.GetObject("ButtonL.Image"), System.Drawing.Image)
        Me.ButtonL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonL.Location = New System.Drawing.Point(12, 1)
        Me.ButtonL.Name = "ButtonL"
        Me.ButtonL.Size = New System.Drawing.Size(100, 29)
        Me.ButtonL.TabIndex = 679
        Me.ButtonL.Tag = "31"
        Me.ButtonL.Text = "LEGGI"
        Me.ButtonL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonL.UseVisualStyleBackColor = False
        Me.ButtonOF.AutoEllipsis = True
        Me.ButtonOF.BackColor = System.Drawing.Color.White
        Me.ButtonOF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonOF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOF.ForeColor = System.Drawing.Color.Black
        Me.ButtonOF.Image = CType(resources.GetObject("ButtonOF.Image"), System.Drawing.Image)
        Me.ButtonOF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonOF.Location = New System.Drawing.Point(572, 1)
        Me.ButtonOF.Name = "ButtonOF"
        Me.ButtonOF.Size = New System.Drawing.Size(100, 29)
        Me.ButtonOF.TabIndex = 682
        Me.ButtonOF.Tag = "37"
        Me.ButtonOF.Text = "APRI FILE"
        Me.ButtonOF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonOF.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonOF.UseVisualStyleBackColor = False
        Me.ButtonM.AutoEllipsis = True
        Me.ButtonM.BackColor = System.Drawing.Color.White
        Me.ButtonM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonM.Image = CType(resources.GetObject("ButtonM.Image"), System.Drawing.Image)
        Me.ButtonM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonM.Location = New System.Drawing.Point(234, 1)
        Me.ButtonM.Name = "ButtonM"
        Me.ButtonM.Size = New System.Drawing.Size(100, 29)
        Me.ButtonM.TabIndex = 676
        Me.ButtonM.Tag = "33"
        Me.ButtonM.Text = "MODIFICA"
        Me.ButtonM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonM.UseVisualStyleBackColor = False
        Me.ButtonSF.AutoEllipsis = True
        Me.ButtonSF.BackColor = System.Drawing.Color.White
        Me.ButtonSF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonSF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSF.ForeColor = System.Drawing.Color.Black
        Me.ButtonSF.Image = CType(resources.GetObject("ButtonSF.Image"), System.Drawing.Image)
        Me.ButtonSF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonSF.Location = New System.Drawing.Point(678, 1)
        Me.ButtonSF.Name = "ButtonSF"
        Me.ButtonSF.Size = New System.Drawing.Size(100, 29)
        Me.ButtonSF.TabIndex = 683
        Me.ButtonSF.Tag = "38"
        Me.ButtonSF.Text = "SALVA FILE"
        Me.ButtonSF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSF.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonSF.UseVisualStyleBackColor = False
        Me.ButtonA.AutoEllipsis = True
        Me.ButtonA.BackColor = System.Drawing.Color.White
        Me.ButtonA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonA.Enabled = False
        Me.ButtonA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA.Image = CType(resources.GetObject("ButtonA.Image"), System.Drawing.Image)
        Me.ButtonA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonA.Location = New System.Drawing.Point(340, 1)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(100, 29)
        Me.ButtonA.TabIndex = 677
        Me.ButtonA.Tag = "34"
        Me.ButtonA.Text = "ANNULLA"
        Me.ButtonA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonA.UseVisualStyleBackColor = False
        Me.ButtonIsel.AutoEllipsis = True
        Me.ButtonIsel.BackColor = System.Drawing.Color.White
        Me.ButtonIsel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonIsel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIsel.ForeColor = System.Drawing.Color.Black
        Me.ButtonIsel.Image = CType(resources.GetObject("ButtonIsel.Image"), System.Drawing.Image)
        Me.ButtonIsel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonIsel.Location = New System.Drawing.Point(118, 1)
        Me.ButtonIsel.Name = "ButtonIsel"
        Me.ButtonIsel.Size = New System.Drawing.Size(100, 29)
        Me.ButtonIsel.TabIndex = 681
        Me.ButtonIsel.Tag = "32"
        Me.ButtonIsel.Text = "INVIA"
        Me.ButtonIsel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonIsel.UseVisualStyleBackColor = False
        Me.ButtonS.AutoEllipsis = True
        Me.ButtonS.BackColor = System.Drawing.Color.White
        Me.ButtonS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonS.Enabled = False
        Me.ButtonS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonS.Image = CType(resources.GetObject("ButtonS.Image"), System.Drawing.Image)
        Me.ButtonS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonS.Location = New System.Drawing.Point(456, 1)
        Me.ButtonS.Name = "ButtonS"
        Me.ButtonS.Size = New System.Drawing.Size(100, 29)
        Me.ButtonS.TabIndex = 678
        Me.ButtonS.Tag = "35"
        Me.ButtonS.Text = "SALVA"
        Me.ButtonS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonS.UseVisualStyleBackColor = False
        Me.ButtonIall.AutoEllipsis = True
        Me.ButtonIall.BackColor = System.Drawing.Color.White
        Me.ButtonIall.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonIall.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIall.Image = CType(resources.GetObject("ButtonIall.Image"), System.Drawing.Image)
        Me.ButtonIall.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonIall.Location = New System.Drawing.Point(791, 1)
        Me.ButtonIall.Name = "ButtonIall"
        Me.ButtonIall.Size = New System.Drawing.Size(110, 29)
        Me.ButtonIall.TabIndex = 680
        Me.ButtonIall.Tag = "39"
        Me.ButtonIall.Text = "INVIA TUTTO"
        Me.ButtonIall.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonIall.UseVisualStyleBackColor = False
        Me.CheckBoxMonitor.AutoSize = True
        Me.CheckBoxMonitor.Location = New System.Drawing.Point(139, 598)
        Me.CheckBoxMonitor.Name = "CheckBoxMonitor"
        Me.CheckBoxMonitor.Size = New System.Drawing.Size(61, 18)
        Me.CheckBoxMonitor.TabIndex = 684
        Me.CheckBoxMonitor.Tag = "40"
        Me.CheckBoxMonitor.Text = "Monitor"
        Me.CheckBoxMonitor.UseVisualStyleBackColor = True
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.OpenFileDialogCFG.Filter = "Configuration files (*.cfg)|*.cfg"
        Me.OpenFileDialogCFG.RestoreDirectory = True
        Me.SaveFileDialogCFG.Filter = "Configuration files (*.cfg)|*.cfg"
        Me.SaveFileDialogCFG.RestoreDirectory = True
        Me.TimerFW.Interval = 1000
        Me.myPB.BackColor = System.Drawing.Color.White
        Me.myPB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.myPB.Color = System.Drawing.Color.LimeGreen
        Me.myPB.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myPB.ForeColor = System.Drawing.Color.Red
        Me.myPB.Location = New System.Drawing.Point(4, 566)
        Me.myPB.Maximum = 100
        Me.myPB.Message = ""
        Me.myPB.Name = "myPB"
        Me.myPB.Size = New System.Drawing.Size(904, 50)
        Me.myPB.TabIndex = 17
        Me.myPB.Value = 0
        Me.myPB.Visible = False
        Me.TimerAutoRead.Interval = 200
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(912, 630)
        Me.Controls.Add(Me.CheckBoxMonitor)
        Me.Controls.Add(Me.PanelButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.myPB)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmDegasatori"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Degasatore"
        CType(Me.NumericUpDown1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT134,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT234,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT233,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT192,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT191,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT190,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT145,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT251,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT55,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT54,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT53,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT52,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT51,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT50,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT49,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT48,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT47,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT46,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT45,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT44,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT43,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT65,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT64,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT63,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT62,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT61,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT60,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT59,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT58,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT57,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabControl1.ResumeLayout(false)
        Me.Tab_Service.ResumeLayout(false)
        Me.TabControl_SER.ResumeLayout(false)
        Me.TabPage_Sistema.ResumeLayout(false)
        Me.TabPage_Forzature.ResumeLayout(false)
        Me.PanelForz1.ResumeLayout(false)
        Me.PanelForz1.PerformLayout
        Me.PanelForz2.ResumeLayout(false)
        Me.Tab_Generali.ResumeLayout(false)
        Me.TabControl_GEN.ResumeLayout(false)
        Me.TabPage_Ingressi.ResumeLayout(false)
        CType(Me.NumericUpDownT20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT32,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage_Uscite.ResumeLayout(false)
        CType(Me.NumericUpDownT34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownT25,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage_Porte.ResumeLayout(false)
        Me.TabPage_ScaleOffset.ResumeLayout(false)
        Me.Tab_Operativi.ResumeLayout(false)
        Me.TabControl_OPE.ResumeLayout(false)
        Me.TabPage_ConfDegasatore.ResumeLayout(false)
        CType(Me.NumericUpDownT56,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage_ConfAllarmi.ResumeLayout(false)
        Me.Tab_Informazione.ResumeLayout(false)
        Me.TabControl_INF.ResumeLayout(false)
        Me.TabPage_StatoIngressi.ResumeLayout(false)
        Me.TabPage_StatoUscite.ResumeLayout(false)
        Me.TabPage_Allarmi.ResumeLayout(false)
        Me.TabPage_Contatori.ResumeLayout(false)
        Me.Tab_Firmware.ResumeLayout(false)
        Me.GroupBoxFW.ResumeLayout(false)
        Me.GroupBoxFW.PerformLayout
        Me.PanelButton.ResumeLayout(false)
        CType(Me.DatabaseDataSet,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

End Class
