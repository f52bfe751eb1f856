<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMBUS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMBUS))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.LInd = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LMatr = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LNum = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LCont = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LFW = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LData = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LLoc = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.LInq = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LSMS = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LNote = New System.Windows.Forms.Label
        Me.ButtonL = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.LInd)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.LMatr)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.LNum)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.LCont)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.LFW)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.LData)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.LLoc)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.LInq)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.LSMS)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.LNote)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(460, 294)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Tag = "2"
        Me.Label2.Text = "Indirizzo"
        '
        'LInd
        '
        Me.LInd.AutoEllipsis = True
        Me.LInd.BackColor = System.Drawing.Color.White
        Me.LInd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LInd.Location = New System.Drawing.Point(220, 24)
        Me.LInd.Name = "LInd"
        Me.LInd.Size = New System.Drawing.Size(225, 21)
        Me.LInd.TabIndex = 1
        Me.LInd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Tag = "3"
        Me.Label3.Text = "Matricola accentratore"
        '
        'LMatr
        '
        Me.LMatr.AutoEllipsis = True
        Me.LMatr.BackColor = System.Drawing.Color.White
        Me.LMatr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LMatr.Location = New System.Drawing.Point(220, 50)
        Me.LMatr.Name = "LMatr"
        Me.LMatr.Size = New System.Drawing.Size(225, 21)
        Me.LMatr.TabIndex = 3
        Me.LMatr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Tag = "4"
        Me.Label4.Text = "Contatore n°"
        '
        'LNum
        '
        Me.LNum.AutoEllipsis = True
        Me.LNum.BackColor = System.Drawing.Color.White
        Me.LNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LNum.Location = New System.Drawing.Point(220, 76)
        Me.LNum.Name = "LNum"
        Me.LNum.Size = New System.Drawing.Size(225, 21)
        Me.LNum.TabIndex = 5
        Me.LNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Tag = "5"
        Me.Label5.Text = "Matricola contatore"
        '
        'LCont
        '
        Me.LCont.AutoEllipsis = True
        Me.LCont.BackColor = System.Drawing.Color.White
        Me.LCont.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LCont.Location = New System.Drawing.Point(220, 102)
        Me.LCont.Name = "LCont"
        Me.LCont.Size = New System.Drawing.Size(225, 21)
        Me.LCont.TabIndex = 7
        Me.LCont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Tag = "6"
        Me.Label6.Text = "Versione firmware"
        '
        'LFW
        '
        Me.LFW.AutoEllipsis = True
        Me.LFW.BackColor = System.Drawing.Color.White
        Me.LFW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LFW.Location = New System.Drawing.Point(220, 128)
        Me.LFW.Name = "LFW"
        Me.LFW.Size = New System.Drawing.Size(225, 21)
        Me.LFW.TabIndex = 9
        Me.LFW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 157)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(180, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Tag = "7"
        Me.Label7.Text = "Data installazione contatore"
        '
        'LData
        '
        Me.LData.AutoEllipsis = True
        Me.LData.BackColor = System.Drawing.Color.White
        Me.LData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LData.Location = New System.Drawing.Point(220, 154)
        Me.LData.Name = "LData"
        Me.LData.Size = New System.Drawing.Size(225, 21)
        Me.LData.TabIndex = 11
        Me.LData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 183)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(180, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Tag = "8"
        Me.Label8.Text = "Locazione"
        '
        'LLoc
        '
        Me.LLoc.AutoEllipsis = True
        Me.LLoc.BackColor = System.Drawing.Color.White
        Me.LLoc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LLoc.Location = New System.Drawing.Point(220, 180)
        Me.LLoc.Name = "LLoc"
        Me.LLoc.Size = New System.Drawing.Size(225, 21)
        Me.LLoc.TabIndex = 13
        Me.LLoc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 209)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(180, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Tag = "9"
        Me.Label9.Text = "Inquilino"
        '
        'LInq
        '
        Me.LInq.AutoEllipsis = True
        Me.LInq.BackColor = System.Drawing.Color.White
        Me.LInq.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LInq.Location = New System.Drawing.Point(220, 206)
        Me.LInq.Name = "LInq"
        Me.LInq.Size = New System.Drawing.Size(225, 21)
        Me.LInq.TabIndex = 15
        Me.LInq.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 235)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(180, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Tag = "10"
        Me.Label10.Text = "Codice SMS"
        '
        'LSMS
        '
        Me.LSMS.AutoEllipsis = True
        Me.LSMS.BackColor = System.Drawing.Color.White
        Me.LSMS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LSMS.Location = New System.Drawing.Point(220, 232)
        Me.LSMS.Name = "LSMS"
        Me.LSMS.Size = New System.Drawing.Size(225, 21)
        Me.LSMS.TabIndex = 17
        Me.LSMS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 261)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(180, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Tag = "11"
        Me.Label11.Text = "Note"
        '
        'LNote
        '
        Me.LNote.AutoEllipsis = True
        Me.LNote.BackColor = System.Drawing.Color.White
        Me.LNote.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LNote.Location = New System.Drawing.Point(220, 258)
        Me.LNote.Name = "LNote"
        Me.LNote.Size = New System.Drawing.Size(225, 21)
        Me.LNote.TabIndex = 19
        Me.LNote.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonL
        '
        Me.ButtonL.BackColor = System.Drawing.Color.White
        Me.ButtonL.Image = CType(resources.GetObject("ButtonL.Image"), System.Drawing.Image)
        Me.ButtonL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonL.Location = New System.Drawing.Point(362, 310)
        Me.ButtonL.Name = "ButtonL"
        Me.ButtonL.Size = New System.Drawing.Size(110, 26)
        Me.ButtonL.TabIndex = 1
        Me.ButtonL.Tag = "12"
        Me.ButtonL.Text = "LEGGI"
        Me.ButtonL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonL.UseVisualStyleBackColor = False
        '
        'FrmMBUS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(484, 348)
        Me.Controls.Add(Me.ButtonL)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmMBUS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "CONTATORE MBUS"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LInd As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LMatr As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LNum As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LCont As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LFW As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LData As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LLoc As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LInq As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LSMS As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LNote As System.Windows.Forms.Label
    Friend WithEvents ButtonL As System.Windows.Forms.Button
End Class
