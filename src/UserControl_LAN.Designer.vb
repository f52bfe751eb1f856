<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_LAN
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label58 = New System.Windows.Forms.Label
        Me.DGVLAN = New System.Windows.Forms.DataGridView
        Me.ColInterfaccia = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColMAC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColIP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label60 = New System.Windows.Forms.Label
        Me.RB_DHCP = New System.Windows.Forms.RadioButton
        Me.RB_Static = New System.Windows.Forms.RadioButton
        Me.Label313 = New System.Windows.Forms.Label
        Me.TB_IP = New System.Windows.Forms.TextBox
        Me.Label312 = New System.Windows.Forms.Label
        Me.TB_Mask = New System.Windows.Forms.TextBox
        Me.Label311 = New System.Windows.Forms.Label
        Me.TB_GW = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TB_DNS1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TB_DNS2 = New System.Windows.Forms.TextBox
        Me.BLAN_M = New System.Windows.Forms.Button
        Me.BLAN_A = New System.Windows.Forms.Button
        Me.BLAN_S = New System.Windows.Forms.Button
        Me.BLAN_L = New System.Windows.Forms.Button
        Me.BLAN_I = New System.Windows.Forms.Button
        CType(Me.DGVLAN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label58.Location = New System.Drawing.Point(10, 10)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(120, 13)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "STATO INTERFACCE"
        '
        'DGVLAN
        '
        Me.DGVLAN.AllowUserToAddRows = False
        Me.DGVLAN.AllowUserToDeleteRows = False
        Me.DGVLAN.AllowUserToResizeRows = False
        Me.DGVLAN.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGVLAN.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGVLAN.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLAN.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVLAN.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLAN.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColInterfaccia, Me.ColMAC, Me.ColIP})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVLAN.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGVLAN.Location = New System.Drawing.Point(10, 30)
        Me.DGVLAN.MultiSelect = False
        Me.DGVLAN.Name = "DGVLAN"
        Me.DGVLAN.ReadOnly = True
        Me.DGVLAN.RowHeadersVisible = False
        Me.DGVLAN.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGVLAN.Size = New System.Drawing.Size(425, 72)
        Me.DGVLAN.TabIndex = 1
        '
        'ColInterfaccia
        '
        Me.ColInterfaccia.HeaderText = "Interfaccia"
        Me.ColInterfaccia.Name = "ColInterfaccia"
        Me.ColInterfaccia.ReadOnly = True
        Me.ColInterfaccia.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColMAC
        '
        Me.ColMAC.HeaderText = "Indirizzo MAC"
        Me.ColMAC.Name = "ColMAC"
        Me.ColMAC.ReadOnly = True
        Me.ColMAC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColIP
        '
        Me.ColIP.HeaderText = "Indirizzo IP"
        Me.ColIP.Name = "ColIP"
        Me.ColIP.ReadOnly = True
        Me.ColIP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label60.Location = New System.Drawing.Point(10, 118)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(140, 13)
        Me.Label60.TabIndex = 2
        Me.Label60.Text = "CONFIGURAZIONE IP"
        '
        'RB_DHCP
        '
        Me.RB_DHCP.AutoSize = True
        Me.RB_DHCP.Enabled = False
        Me.RB_DHCP.Location = New System.Drawing.Point(20, 140)
        Me.RB_DHCP.Name = "RB_DHCP"
        Me.RB_DHCP.Size = New System.Drawing.Size(56, 17)
        Me.RB_DHCP.TabIndex = 3
        Me.RB_DHCP.Text = "DHCP"
        Me.RB_DHCP.UseVisualStyleBackColor = True
        '
        'RB_Static
        '
        Me.RB_Static.AutoSize = True
        Me.RB_Static.Enabled = False
        Me.RB_Static.Location = New System.Drawing.Point(180, 140)
        Me.RB_Static.Name = "RB_Static"
        Me.RB_Static.Size = New System.Drawing.Size(66, 17)
        Me.RB_Static.TabIndex = 4
        Me.RB_Static.Text = "Statico"
        Me.RB_Static.UseVisualStyleBackColor = True
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(20, 171)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(120, 13)
        Me.Label313.TabIndex = 5
        Me.Label313.Text = "Indirizzo IP"
        '
        'TB_IP
        '
        Me.TB_IP.BackColor = System.Drawing.Color.White
        Me.TB_IP.Location = New System.Drawing.Point(180, 168)
        Me.TB_IP.MaxLength = 15
        Me.TB_IP.Name = "TB_IP"
        Me.TB_IP.ReadOnly = True
        Me.TB_IP.Size = New System.Drawing.Size(130, 21)
        Me.TB_IP.TabIndex = 6
        Me.TB_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(20, 198)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(120, 13)
        Me.Label312.TabIndex = 7
        Me.Label312.Text = "Subnet mask"
        '
        'TB_Mask
        '
        Me.TB_Mask.BackColor = System.Drawing.Color.White
        Me.TB_Mask.Location = New System.Drawing.Point(180, 195)
        Me.TB_Mask.MaxLength = 15
        Me.TB_Mask.Name = "TB_Mask"
        Me.TB_Mask.ReadOnly = True
        Me.TB_Mask.Size = New System.Drawing.Size(130, 21)
        Me.TB_Mask.TabIndex = 8
        Me.TB_Mask.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(20, 225)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(120, 13)
        Me.Label311.TabIndex = 9
        Me.Label311.Text = "Gateway"
        '
        'TB_GW
        '
        Me.TB_GW.BackColor = System.Drawing.Color.White
        Me.TB_GW.Location = New System.Drawing.Point(180, 222)
        Me.TB_GW.MaxLength = 15
        Me.TB_GW.Name = "TB_GW"
        Me.TB_GW.ReadOnly = True
        Me.TB_GW.Size = New System.Drawing.Size(130, 21)
        Me.TB_GW.TabIndex = 10
        Me.TB_GW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 252)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "DNS primario"
        '
        'TB_DNS1
        '
        Me.TB_DNS1.BackColor = System.Drawing.Color.White
        Me.TB_DNS1.Location = New System.Drawing.Point(180, 249)
        Me.TB_DNS1.MaxLength = 15
        Me.TB_DNS1.Name = "TB_DNS1"
        Me.TB_DNS1.ReadOnly = True
        Me.TB_DNS1.Size = New System.Drawing.Size(130, 21)
        Me.TB_DNS1.TabIndex = 12
        Me.TB_DNS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 279)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "DNS secondario"
        '
        'TB_DNS2
        '
        Me.TB_DNS2.BackColor = System.Drawing.Color.White
        Me.TB_DNS2.Location = New System.Drawing.Point(180, 276)
        Me.TB_DNS2.MaxLength = 15
        Me.TB_DNS2.Name = "TB_DNS2"
        Me.TB_DNS2.ReadOnly = True
        Me.TB_DNS2.Size = New System.Drawing.Size(130, 21)
        Me.TB_DNS2.TabIndex = 14
        Me.TB_DNS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BLAN_M
        '
        Me.BLAN_M.Location = New System.Drawing.Point(10, 313)
        Me.BLAN_M.Name = "BLAN_M"
        Me.BLAN_M.Size = New System.Drawing.Size(80, 23)
        Me.BLAN_M.TabIndex = 15
        Me.BLAN_M.Text = "MODIFICA"
        Me.BLAN_M.UseVisualStyleBackColor = True
        '
        'BLAN_A
        '
        Me.BLAN_A.Enabled = False
        Me.BLAN_A.Location = New System.Drawing.Point(95, 313)
        Me.BLAN_A.Name = "BLAN_A"
        Me.BLAN_A.Size = New System.Drawing.Size(80, 23)
        Me.BLAN_A.TabIndex = 16
        Me.BLAN_A.Text = "ANNULLA"
        Me.BLAN_A.UseVisualStyleBackColor = True
        '
        'BLAN_S
        '
        Me.BLAN_S.Enabled = False
        Me.BLAN_S.Location = New System.Drawing.Point(180, 313)
        Me.BLAN_S.Name = "BLAN_S"
        Me.BLAN_S.Size = New System.Drawing.Size(80, 23)
        Me.BLAN_S.TabIndex = 17
        Me.BLAN_S.Text = "SALVA"
        Me.BLAN_S.UseVisualStyleBackColor = True
        '
        'BLAN_L
        '
        Me.BLAN_L.Location = New System.Drawing.Point(265, 313)
        Me.BLAN_L.Name = "BLAN_L"
        Me.BLAN_L.Size = New System.Drawing.Size(80, 23)
        Me.BLAN_L.TabIndex = 18
        Me.BLAN_L.Text = "LEGGI"
        Me.BLAN_L.UseVisualStyleBackColor = True
        '
        'BLAN_I
        '
        Me.BLAN_I.Location = New System.Drawing.Point(350, 313)
        Me.BLAN_I.Name = "BLAN_I"
        Me.BLAN_I.Size = New System.Drawing.Size(80, 23)
        Me.BLAN_I.TabIndex = 19
        Me.BLAN_I.Text = "INVIA"
        Me.BLAN_I.UseVisualStyleBackColor = True
        '
        'UserControl_LAN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.Controls.Add(Me.BLAN_I)
        Me.Controls.Add(Me.BLAN_L)
        Me.Controls.Add(Me.BLAN_S)
        Me.Controls.Add(Me.BLAN_A)
        Me.Controls.Add(Me.BLAN_M)
        Me.Controls.Add(Me.TB_DNS2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TB_DNS1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TB_GW)
        Me.Controls.Add(Me.Label311)
        Me.Controls.Add(Me.TB_Mask)
        Me.Controls.Add(Me.Label312)
        Me.Controls.Add(Me.TB_IP)
        Me.Controls.Add(Me.Label313)
        Me.Controls.Add(Me.RB_Static)
        Me.Controls.Add(Me.RB_DHCP)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.DGVLAN)
        Me.Controls.Add(Me.Label58)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "UserControl_LAN"
        Me.Size = New System.Drawing.Size(445, 348)
        CType(Me.DGVLAN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents DGVLAN As System.Windows.Forms.DataGridView
    Friend WithEvents ColInterfaccia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColMAC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColIP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents RB_DHCP As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Static As System.Windows.Forms.RadioButton
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents TB_IP As System.Windows.Forms.TextBox
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents TB_Mask As System.Windows.Forms.TextBox
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents TB_GW As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TB_DNS1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TB_DNS2 As System.Windows.Forms.TextBox
    Friend WithEvents BLAN_M As System.Windows.Forms.Button
    Friend WithEvents BLAN_A As System.Windows.Forms.Button
    Friend WithEvents BLAN_S As System.Windows.Forms.Button
    Friend WithEvents BLAN_L As System.Windows.Forms.Button
    Friend WithEvents BLAN_I As System.Windows.Forms.Button
End Class
