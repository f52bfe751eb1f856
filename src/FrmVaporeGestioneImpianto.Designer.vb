<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVaporeGestioneImpianto
    Inherits System.Windows.Forms.Form

    'Form esegue l'override di Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.L_IB1 = New System.Windows.Forms.Label()
        Me.L_IB2 = New System.Windows.Forms.Label()
        Me.L_MB = New System.Windows.Forms.Label()
        Me.L_FWB = New System.Windows.Forms.Label()
        Me.L_LOC = New System.Windows.Forms.Label()
        Me.ButtonL = New System.Windows.Forms.Button()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.C_Blocco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_Valori = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Tag = "1"
        Me.Label1.Text = "Indirizzo 485"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Tag = "2"
        Me.Label2.Text = "Matricola"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(12, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Tag = "3"
        Me.Label3.Text = "Firmware"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(12, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Tag = "4"
        Me.Label4.Text = "Locazione"
        '
        'L_IB1
        '
        Me.L_IB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_IB1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_IB1.Location = New System.Drawing.Point(120, 12)
        Me.L_IB1.Name = "L_IB1"
        Me.L_IB1.Size = New System.Drawing.Size(50, 20)
        Me.L_IB1.TabIndex = 4
        Me.L_IB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_IB2
        '
        Me.L_IB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_IB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_IB2.Location = New System.Drawing.Point(175, 12)
        Me.L_IB2.Name = "L_IB2"
        Me.L_IB2.Size = New System.Drawing.Size(50, 20)
        Me.L_IB2.TabIndex = 5
        Me.L_IB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_MB
        '
        Me.L_MB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_MB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MB.Location = New System.Drawing.Point(120, 37)
        Me.L_MB.Name = "L_MB"
        Me.L_MB.Size = New System.Drawing.Size(160, 20)
        Me.L_MB.TabIndex = 6
        Me.L_MB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_FWB
        '
        Me.L_FWB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_FWB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_FWB.Location = New System.Drawing.Point(120, 62)
        Me.L_FWB.Name = "L_FWB"
        Me.L_FWB.Size = New System.Drawing.Size(160, 20)
        Me.L_FWB.TabIndex = 7
        Me.L_FWB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LOC
        '
        Me.L_LOC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_LOC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LOC.Location = New System.Drawing.Point(120, 87)
        Me.L_LOC.Name = "L_LOC"
        Me.L_LOC.Size = New System.Drawing.Size(160, 20)
        Me.L_LOC.TabIndex = 8
        Me.L_LOC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonL
        '
        Me.ButtonL.BackColor = System.Drawing.Color.White
        Me.ButtonL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonL.Location = New System.Drawing.Point(300, 12)
        Me.ButtonL.Name = "ButtonL"
        Me.ButtonL.Size = New System.Drawing.Size(120, 22)
        Me.ButtonL.TabIndex = 9
        Me.ButtonL.Tag = "5"
        Me.ButtonL.Text = "LEGGI"
        Me.ButtonL.UseVisualStyleBackColor = False
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToResizeRows = False
        Me.DGV.BackgroundColor = System.Drawing.Color.White
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_Blocco, Me.C_Valori})
        Me.DGV.Location = New System.Drawing.Point(12, 117)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowHeadersVisible = False
        Me.DGV.Size = New System.Drawing.Size(600, 400)
        Me.DGV.TabIndex = 10
        '
        'C_Blocco
        '
        Me.C_Blocco.HeaderText = "Blocco"
        Me.C_Blocco.Name = "C_Blocco"
        Me.C_Blocco.ReadOnly = True
        Me.C_Blocco.Tag = "6"
        Me.C_Blocco.Width = 60
        '
        'C_Valori
        '
        Me.C_Valori.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C_Valori.HeaderText = "Valori"
        Me.C_Valori.Name = "C_Valori"
        Me.C_Valori.ReadOnly = True
        Me.C_Valori.Tag = "7"
        '
        'FrmVaporeGestioneImpianto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(624, 529)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.L_IB1)
        Me.Controls.Add(Me.L_IB2)
        Me.Controls.Add(Me.L_MB)
        Me.Controls.Add(Me.L_FWB)
        Me.Controls.Add(Me.L_LOC)
        Me.Controls.Add(Me.ButtonL)
        Me.Controls.Add(Me.DGV)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmVaporeGestioneImpianto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents L_IB1 As System.Windows.Forms.Label
    Friend WithEvents L_IB2 As System.Windows.Forms.Label
    Friend WithEvents L_MB As System.Windows.Forms.Label
    Friend WithEvents L_FWB As System.Windows.Forms.Label
    Friend WithEvents L_LOC As System.Windows.Forms.Label
    Friend WithEvents ButtonL As System.Windows.Forms.Button
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents C_Blocco As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Valori As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
