''' <summary>
''' Serial monitor: shows the frames SendCommand sends (black) and receives (red), as ViewTX and
''' ViewRX write them. They write only while this window is open (TrollOpen).
''' </summary>
Public Class FrmSerialView

    Private Sub FrmSerialView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TrollOpen = True
    End Sub

    Private Sub FrmSerialView_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TrollOpen = False
    End Sub

    ''' <summary>
    ''' Appends the text at the end in the given colour (a VB6 colour value, as vbBlack and vbRed).
    ''' </summary>
    Public Sub AddText(ByVal Testo As String, ByVal Colore As Integer)
        RichTextBox1.SelectionStart = RichTextBox1.TextLength
        RichTextBox1.SelectionLength = 0
        RichTextBox1.SelectionColor = ColorTranslator.FromOle(Colore)
        RichTextBox1.AppendText(Testo)
    End Sub

End Class
