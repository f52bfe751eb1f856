<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmModConsSlave
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.TB1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TB2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TB3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TB4 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TB5 = New System.Windows.Forms.TextBox
        Me.ButtonI = New System.Windows.Forms.Button
        Me.ButtonA = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Tag = "2"
        Me.Label2.Text = "Consumo acqua calda (L)"
        '
        'TB1
        '
        Me.TB1.BackColor = System.Drawing.Color.White
        Me.TB1.Location = New System.Drawing.Point(230, 12)
        Me.TB1.MaxLength = 8
        Me.TB1.Name = "TB1"
        Me.TB1.Size = New System.Drawing.Size(90, 21)
        Me.TB1.TabIndex = 0
        Me.TB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Tag = "3"
        Me.Label3.Text = "Consumo acqua fredda (L)"
        '
        'TB2
        '
        Me.TB2.BackColor = System.Drawing.Color.White
        Me.TB2.Location = New System.Drawing.Point(230, 40)
        Me.TB2.MaxLength = 8
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(90, 21)
        Me.TB2.TabIndex = 2
        Me.TB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Tag = "4"
        Me.Label4.Text = "Consumo acqua 3 (L)"
        '
        'TB3
        '
        Me.TB3.BackColor = System.Drawing.Color.White
        Me.TB3.Location = New System.Drawing.Point(230, 68)
        Me.TB3.MaxLength = 8
        Me.TB3.Name = "TB3"
        Me.TB3.Size = New System.Drawing.Size(90, 21)
        Me.TB3.TabIndex = 4
        Me.TB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Tag = "5"
        Me.Label5.Text = "Tempo riscaldamento (hh:mm)"
        '
        'TB4
        '
        Me.TB4.BackColor = System.Drawing.Color.White
        Me.TB4.Location = New System.Drawing.Point(230, 96)
        Me.TB4.MaxLength = 9
        Me.TB4.Name = "TB4"
        Me.TB4.Size = New System.Drawing.Size(90, 21)
        Me.TB4.TabIndex = 6
        Me.TB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Tag = "6"
        Me.Label6.Text = "Tempo sanitario (hh:mm)"
        '
        'TB5
        '
        Me.TB5.BackColor = System.Drawing.Color.White
        Me.TB5.Location = New System.Drawing.Point(230, 124)
        Me.TB5.MaxLength = 9
        Me.TB5.Name = "TB5"
        Me.TB5.Size = New System.Drawing.Size(90, 21)
        Me.TB5.TabIndex = 8
        Me.TB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonI
        '
        Me.ButtonI.Location = New System.Drawing.Point(149, 158)
        Me.ButtonI.Name = "ButtonI"
        Me.ButtonI.Size = New System.Drawing.Size(80, 23)
        Me.ButtonI.TabIndex = 10
        Me.ButtonI.Text = "INVIA"
        Me.ButtonI.UseVisualStyleBackColor = True
        '
        'ButtonA
        '
        Me.ButtonA.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonA.Location = New System.Drawing.Point(240, 158)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(80, 23)
        Me.ButtonA.TabIndex = 11
        Me.ButtonA.Text = "ANNULLA"
        Me.ButtonA.UseVisualStyleBackColor = True
        '
        'FrmModConsSlave
        '
        Me.AcceptButton = Me.ButtonI
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.ButtonA
        Me.ClientSize = New System.Drawing.Size(334, 193)
        Me.Controls.Add(Me.ButtonA)
        Me.Controls.Add(Me.ButtonI)
        Me.Controls.Add(Me.TB1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TB2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TB3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TB4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TB5)
        Me.Controls.Add(Me.Label6)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmModConsSlave"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "1"
        Me.Text = "MODIFICA CONSUMI"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TB1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TB2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TB3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TB4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TB5 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonI As System.Windows.Forms.Button
    Friend WithEvents ButtonA As System.Windows.Forms.Button
End Class
