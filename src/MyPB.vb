''' <summary>
''' Progress bar drawn in Color over BackColor, with Message written across it in ForeColor and
''' Font; with no Message the percentage is written.
''' </summary>
Public Class MyPB
    Inherits System.Windows.Forms.UserControl

    Private BarColor As Color = System.Drawing.Color.LimeGreen
    Private Massimo As Integer = 100
    Private Valore As Integer = 0
    Private Messaggio As String = ""

    Public Sub New()
        ' The control paints itself entirely in OnPaint, double buffered, and repaints on resize,
        ' so the bar width follows the new client size without flicker.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property Color As Color
        Get
            Return BarColor
        End Get
        Set(value As Color)
            BarColor = value
            ' Each setter invalidates, so a change shows on the next paint without the caller
            ' refreshing.
            Invalidate()
        End Set
    End Property

    Public Property Maximum As Integer
        Get
            Return Massimo
        End Get
        Set(value As Integer)
            Massimo = value
            Invalidate()
        End Set
    End Property

    Public Property Value As Integer
        Get
            Return Valore
        End Get
        Set(value As Integer)
            Valore = value
            Invalidate()
        End Set
    End Property

    Public Property Message As String
        Get
            Return Messaggio
        End Get
        Set(value As String)
            Messaggio = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim Testo As String = Messaggio
        ' With Maximum at 0 or below no bar or percentage is drawn, which avoids dividing by zero;
        ' only Message is written.
        If Massimo > 0 Then
            Using B As New SolidBrush(BarColor)
                ' Width is proportional: client width 200, Value 30, Maximum 120 gives 200*30/120
                ' = 50 pixels.
                e.Graphics.FillRectangle(B, 0, 0, CInt(ClientSize.Width * Valore / Massimo), ClientSize.Height)
            End Using
            ' With the same numbers the text is 30*100/120 = "25 %".
            If Testo = "" Then Testo = CInt(Valore * 100 / Massimo) & " %"
        End If
        ' The text is drawn after the bar, so it stays readable on top of it.
        TextRenderer.DrawText(e.Graphics, Testo, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

End Class
