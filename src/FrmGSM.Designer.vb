<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGSM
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.L_NumTel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.L_Stato = New System.Windows.Forms.Label()
        Me.ButtonChiama = New System.Windows.Forms.Button()
        Me.ButtonRiaggancia = New System.Windows.Forms.Button()
        Me.TimerDCD = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.L_NumTel)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.L_Stato)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 82)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "1"
        Me.GroupBox1.Text = "Modem GSM"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Tag = "2"
        Me.Label1.Text = "Numero"
        '
        'L_NumTel
        '
        Me.L_NumTel.BackColor = System.Drawing.Color.White
        Me.L_NumTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_NumTel.Location = New System.Drawing.Point(90, 20)
        Me.L_NumTel.Name = "L_NumTel"
        Me.L_NumTel.Size = New System.Drawing.Size(258, 21)
        Me.L_NumTel.TabIndex = 1
        Me.L_NumTel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Tag = "3"
        Me.Label2.Text = "Stato"
        '
        'L_Stato
        '
        Me.L_Stato.BackColor = System.Drawing.Color.White
        Me.L_Stato.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Stato.Location = New System.Drawing.Point(90, 50)
        Me.L_Stato.Name = "L_Stato"
        Me.L_Stato.Size = New System.Drawing.Size(258, 21)
        Me.L_Stato.TabIndex = 3
        Me.L_Stato.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonChiama
        '
        Me.ButtonChiama.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonChiama.Location = New System.Drawing.Point(102, 104)
        Me.ButtonChiama.Name = "ButtonChiama"
        Me.ButtonChiama.Size = New System.Drawing.Size(85, 25)
        Me.ButtonChiama.TabIndex = 1
        Me.ButtonChiama.Tag = "4"
        Me.ButtonChiama.Text = "Chiama"
        Me.ButtonChiama.UseVisualStyleBackColor = True
        '
        'ButtonRiaggancia
        '
        Me.ButtonRiaggancia.Enabled = False
        Me.ButtonRiaggancia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRiaggancia.Location = New System.Drawing.Point(197, 104)
        Me.ButtonRiaggancia.Name = "ButtonRiaggancia"
        Me.ButtonRiaggancia.Size = New System.Drawing.Size(85, 25)
        Me.ButtonRiaggancia.TabIndex = 2
        Me.ButtonRiaggancia.Tag = "5"
        Me.ButtonRiaggancia.Text = "Riaggancia"
        Me.ButtonRiaggancia.UseVisualStyleBackColor = True
        '
        'TimerDCD
        '
        Me.TimerDCD.Interval = 500
        '
        'FrmGSM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(384, 141)
        Me.Controls.Add(Me.ButtonRiaggancia)
        Me.Controls.Add(Me.ButtonChiama)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmGSM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "0"
        Me.Text = "GSM"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents L_NumTel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents L_Stato As System.Windows.Forms.Label
    Friend WithEvents ButtonChiama As System.Windows.Forms.Button
    Friend WithEvents ButtonRiaggancia As System.Windows.Forms.Button
    Friend WithEvents TimerDCD As System.Windows.Forms.Timer
End Class
