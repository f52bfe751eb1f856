' Builds and drives two mouse editors on the form. DrawPanels turns each light-green panel inside
' Panel1 into a row of 48 slots. Each slot is a small panel with two half-height labels, and how
' many of them are red is the slot's level of 0, 1 or 2. Clicks cycle a slot's level, and a
' press-and-drag copies the pressed slot's level onto other slots in the same row, tracked through
' OnDrag and LevelDrag. A second drag-and-drop among the LabelCP labels on tp3 uses Pressed,
' LabelSource and LabelDestination to call CopyProgram when one label is dropped on another.
' DrawPanels must run before any slot handler can fire, since it creates and wires those labels.
Imports System.Data.SqlServerCe
Imports System.Math
Imports System.Drawing

Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the Label_H_ marker paired with whichever picker changed, choosing it from the control
    ''' name after its first four characters (DTP_IE gives IE). For the OI picker this happens only
    ''' while InModifica is true, and a value of 00:00 is moved to 00:01.
    ''' </summary>
    Private Sub DTP_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTP_IE.ValueChanged, DTP_II.ValueChanged, DTP_FI.ValueChanged, DTP_FE.ValueChanged, DTP_OI.ValueChanged
        Select Case sender.name.substring(4)
            Case "IE"
                If Label_H_IE.Visible = True Then Label_H_IE.Visible = False
            Case "FE"
                If Label_H_FE.Visible = True Then Label_H_FE.Visible = False
            Case "II"
                If Label_H_II.Visible = True Then Label_H_II.Visible = False
            Case "FI"
                If Label_H_FI.Visible = True Then Label_H_FI.Visible = False
            Case "OI" 'orario inizio programma
                If InModifica = True Then
                    If Label_H_OI.Visible = True Then Label_H_OI.Visible = False
                    If DTP_OI.Text = "00:00" Then DTP_OI.Text = "00:01"
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Splits every light-green child panel of Panel1 into 48 slot panels, each holding a lower
    ''' label (_D) and an upper label (_U) wired to the slot handlers below. Because slot width is
    ''' rounded to whole pixels, the row, Panel1 and the three picture boxes are then resized by the
    ''' rounding difference so the slots fill them exactly.
    ''' </summary>
    Private Sub DrawPanels()
        Dim LabelsSize As Single = 0
        For Each o As Object In Me.Panel1.Controls
            If TypeOf (o) Is Panel Then
                ' Only light-green panels become slot rows; their names after the first character
                ' must convert to a Byte, since that number is reused in every slot name.
                If CType(o.BackColor, Color) = Color.LightGreen Then
                    For i As Integer = 1 To 48
                        Dim Pi As New Panel
                        Pi.BorderStyle = BorderStyle.None
                        Pi.BackColor = Color.Transparent
                        Pi.Height = o.Height
                        ' Width is an Integer, so the quotient is rounded: a 500-pixel row gives
                        ' 10 (500 / 48 is about 10.42).
                        Pi.Width = o.Width / 48
                        ' Difference between 48 rounded slots and the row width: 500 gives 480 -
                        ' 500 = -20, so the row later shrinks by 20, while 520 gives 11 * 48 - 520
                        ' = 8 and it grows.
                        If i = 1 Then LabelsSize = Pi.Width * 48 - o.Width
                        Pi.Left = Pi.Width * (i - 1)
                        Pi.Top = 0
                        ' Row P3 slot 7 becomes P03_07; MouseMove finds destination slots by this
                        ' pattern.
                        Pi.Name = "P" & Format(CByte(o.Name.Substring(1)), "00") & "_" & Format(i, "00")
                        o.Controls.Add(Pi)

                        Dim L As New Label 'ora corrente
                        L.BorderStyle = BorderStyle.None
                        L.BackColor = Color.Transparent
                        L.Height = Pi.Height / 2
                        L.Width = Pi.Width
                        L.Left = 0
                        L.Top = Pi.Height / 2
                        ' Lower half of the slot; character 7 of a name such as L03_07_D is the
                        ' suffix letter MouseMove reads to tell the halves apart.
                        L.Name = "L" & Format(CByte(o.Name.Substring(1)), "00") & "_" & Format(i, "00") & "_D"
                        ' Double clicks go to the same handler so quick repeated clicks still
                        ' advance the level each time.
                        AddHandler L.Click, AddressOf L_Click
                        AddHandler L.DoubleClick, AddressOf L_Click
                        AddHandler L.MouseDown, AddressOf L_MouseDown
                        AddHandler L.MouseUp, AddressOf L_MouseUp
                        AddHandler L.MouseMove, AddressOf L_MouseMove
                        Pi.Controls.Add(L)

                        Dim LU As New Label 'ora successiva
                        LU.BorderStyle = BorderStyle.None
                        LU.BackColor = Color.Transparent
                        LU.Height = Pi.Height / 2
                        LU.Width = Pi.Width
                        LU.Left = 0
                        LU.Top = 0
                        ' Upper half; L_Click and MouseMove find it by the U in its name, which
                        ' the lower label's name lacks.
                        LU.Name = "L" & Format(CByte(o.Name.Substring(1)), "00") & "_" & Format(i, "00") & "_U"
                        AddHandler LU.Click, AddressOf L_Click
                        AddHandler LU.DoubleClick, AddressOf L_Click
                        AddHandler LU.MouseDown, AddressOf L_MouseDown
                        AddHandler LU.MouseUp, AddressOf L_MouseUp
                        AddHandler LU.MouseMove, AddressOf L_MouseMove
                        Pi.Controls.Add(LU)
                    Next
                    With o
                        .Width += LabelsSize
                    End With
                End If
            End If
        Next
        ' Uses the LabelsSize from the last green row processed, so all four controls change by
        ' that one amount; it stays 0 when Panel1 has no green row.
        With Me.Panel1
            .Width += LabelsSize
        End With
        With Me.PictureBox1
            .Width += LabelsSize
        End With
        With Me.PictureBox2
            .Width += LabelsSize
        End With
        With Me.PictureBox3
            .Width += LabelsSize
        End With
    End Sub

    ''' <summary>
    ''' Cycles the slot's level by colour: with no red label the lower one turns red, with one red
    ''' the upper turns red too, and with two both go transparent, so repeated clicks give 0, 1, 2,
    ''' 0.
    ''' </summary>
    Private Sub L_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim lu, l As Label  'ora successiva, ora corrente
        lu = New Label
        l = New Label
        Dim P_Active As Byte
        Dim Pr As Panel = sender.parent
        ' The only children DrawPanels puts in a slot panel are its two labels, so each is cast to
        ' Label and the count runs from 0 to 2.
        For Each c As Label In Pr.Controls
            If c.BackColor <> Color.Transparent Then P_Active += 1
            If c.Name.Contains("U") Then lu = c Else l = c
        Next
        Select Case P_Active
            Case 0
                l.BackColor = Color.Red
            Case 1
                lu.BackColor = Color.Red
            Case 2
                l.BackColor = Color.Transparent
                lu.BackColor = Color.Transparent
        End Select
    End Sub

    ''' <summary>
    ''' A slot's level is how many of its two labels are not transparent, reached through the
    ''' sender's parent panel.
    ''' </summary>
    Private Function GetLevel(ByVal L As Object) As Byte
        Dim livello As Byte 'livello di attivazione
        For Each c As Label In L.parent.controls
            If c.BackColor <> Color.Transparent Then livello += 1
        Next
        Return livello
    End Function

    ''' <summary>
    ''' Remembers the level of the slot where the drag starts; MouseMove paints this level onto
    ''' slots the pointer passes over until MouseUp clears OnDrag.
    ''' </summary>
    Private Sub L_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs)
        LevelDrag = GetLevel(sender)
        OnDrag = True
        Me.Cursor = Cursors.Cross
    End Sub

    Private Sub L_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs)
        OnDrag = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' While dragging, coordinates are relative to the pressed label, so the pointer offset becomes
    ''' a number of slots left or right and the remembered level is painted there; when not dragging
    ''' it only sets a tooltip naming the hovered slot's level.
    ''' </summary>
    Private Sub L_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim DeltaPanel As Integer
        Dim LevelTime As String
        If Me.OnDrag Then
            Me.MousePointerPosition = e
            Dim MousePointerX As Integer = Me.MousePointerPosition.X
            Dim MousePointerY As Integer = Me.MousePointerPosition.Y
            Dim LabelY As Integer = sender.Height
            Dim LabelX As Integer = sender.Width
            ' Pointer still over the pressed label, so there is nothing to paint.
            If MousePointerX > 0 AndAlso MousePointerX <= LabelX AndAlso MousePointerY > 0 AndAlso MousePointerY <= LabelY Then
                Exit Sub
            Else
                ' With width 10, X = 25 gives 15 \ 10 = 1 plus 1, two slots right; X = 5 gives 0,
                ' the same slot; X = -5 gives -15 \ 10 = -1, one slot left, since \ truncates
                ' toward zero.
                DeltaPanel = (MousePointerX - LabelX) \ LabelX
                If MousePointerX - LabelX > 0 Then DeltaPanel += 1
                ' Characters 4 and 5 of a name like L03_07_D are the slot number, 07.
                Dim OrigLevelTime As Byte = sender.Name.Substring(4, 2) 'livello di partenza è l'ora destinazione
                ' Byte plus Integer yields an Integer, so a negative sum is caught here rather
                ' than overflowing.
                If OrigLevelTime + DeltaPanel > 48 Then Exit Sub
                If OrigLevelTime + DeltaPanel < 0 Then Exit Sub
                LevelTime = sender.Name.Substring(7)
                ' These checks keep the pointer within the row's height: the lower label sits at
                ' half height, so its Y must lie between -LabelY and LabelY, while the upper
                ' label's Y must lie between 0 and 2 * LabelY.
                If LevelTime = "D" Then 'ora corrente
                    If MousePointerY >= LabelY Then Exit Sub 'controllo che il mouse sia dentro la parte inferiore della cella
                    If MousePointerY <= -LabelY Then Exit Sub 'controllo che il mouse sia dentro la parte inferiore della cella
                End If
                If LevelTime = "U" Then 'total su
                    If MousePointerY >= 2 * LabelY Then Exit Sub 'controllo che il mouse sia dentro la parte inferiore della cella
                    If MousePointerY <= 0 Then Exit Sub 'controllo che il mouse sia dentro la parte inferiore della cella
                End If

                Dim LevelDestination As Byte = OrigLevelTime + DeltaPanel
                Dim LabelUp As New Label
                Dim LabelCurrent As New Label

                Dim Px As Panel
                ' Searches the row panel's slots for the destination name, e.g. P03_09; if none
                ' matches, the two labels stay the unattached ones created above and the painting
                ' shows nothing.
                For Each Px In sender.parent.parent.controls
                    If Px.Name.Contains("P" & Format(CByte(Px.Parent.Name.Substring(1)), "00") & "_" & Format(LevelDestination, "00")) Then
                        For Each L As Label In Px.Controls
                            If L.Name.Contains("U") Then
                                LabelUp = L
                            Else
                                LabelCurrent = L
                            End If
                        Next
                        Exit For
                    End If
                Next
                ' Level 1 is a red lower label only and level 2 is both red, matching what L_Click
                ' produces.
                Select Case LevelDrag
                    Case 0
                        LabelCurrent.BackColor = Color.Transparent
                        LabelUp.BackColor = Color.Transparent
                    Case 1
                        LabelCurrent.BackColor = Color.Red
                        LabelUp.BackColor = Color.Transparent
                    Case 2
                        LabelCurrent.BackColor = Color.Red
                        LabelUp.BackColor = Color.Red
                End Select
            End If
        Else
            ' QWE entries supply the texts for levels 1 and 2, shown in upper case.
            Dim LevelLabelText As String = Nothing 'livello di attivazione
            Dim LevelLabel As Byte = GetLevel(sender)
            Select Case LevelLabel
                Case 0
                    LevelLabelText = "OFF"
                Case 1
                    LevelLabelText = CStr(QWE(268)).ToUpper
                Case 2
                    LevelLabelText = CStr(QWE(269)).ToUpper
            End Select
            ToolTip1.SetToolTip(sender, LevelLabelText)
        End If
    End Sub

    ''' <summary>
    ''' While a LabelCP label is held, shows Cross only when the pointer is inside the LabelX and
    ''' LabelY limits and vertically over another LabelCP label in tp3; otherwise No. Adding the
    ''' sender's position turns the pointer into container coordinates.
    ''' </summary>
    Private Sub Label_M_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCP14.MouseMove, LabelCP21.MouseMove, LabelCP7.MouseMove, LabelCP13.MouseMove, LabelCP12.MouseMove, LabelCP6.MouseMove, LabelCP5.MouseMove, LabelCP15.MouseMove, LabelCP19.MouseMove, LabelCP18.MouseMove, LabelCP17.MouseMove, LabelCP16.MouseMove, LabelCP11.MouseMove, LabelCP10.MouseMove, LabelCP9.MouseMove, LabelCP8.MouseMove, LabelCP4.MouseMove, LabelCP3.MouseMove, LabelCP2.MouseMove, LabelCP20.MouseMove, LabelCP1.MouseMove
        If Not (Me.Pressed) Then Exit Sub
        Dim PosX As Object = e.X + sender.left
        Dim PosY As Object = e.Y + sender.top
        If PosX < LabelX_min OrElse PosX > LabelX_max Then
            Me.Cursor = Cursors.No
            Exit Sub
        End If
        If PosY < LabelY_min OrElse PosY > LabelY_max Then
            Me.Cursor = Cursors.No
            Exit Sub
        End If
        ' Only vertical position is compared with each label; the horizontal range is limited by
        ' the checks above.
        For Each c As Object In Me.tp3.Controls
            If c.Name.Contains("LabelCP") Then
                Dim TopC As Object = c.Top
                Dim BottomC As Object = TopC + c.Height
                If PosY >= TopC AndAlso PosY <= BottomC AndAlso Me.LabelSource.Name <> c.Name Then
                    Me.Cursor = Cursors.Cross
                    Exit Sub
                End If
            End If
        Next
        Me.Cursor = Cursors.No
    End Sub 'gestione movimento etichetta su altra etichetta

    ''' <summary>
    ''' Starts a drag-and-drop: the pressed label becomes the yellow source, and the cursor shows No
    ''' until the pointer is over another label.
    ''' </summary>
    Private Sub Label_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCP14.MouseDown, LabelCP21.MouseDown, LabelCP7.MouseDown, LabelCP13.MouseDown, LabelCP12.MouseDown, LabelCP6.MouseDown, LabelCP5.MouseDown, LabelCP15.MouseDown, LabelCP19.MouseDown, LabelCP18.MouseDown, LabelCP17.MouseDown, LabelCP16.MouseDown, LabelCP11.MouseDown, LabelCP10.MouseDown, LabelCP9.MouseDown, LabelCP8.MouseDown, LabelCP4.MouseDown, LabelCP3.MouseDown, LabelCP2.MouseDown, LabelCP20.MouseDown, LabelCP1.MouseDown
        Me.Pressed = True
        Me.LabelSource = CType(sender, Label)
        sender.backcolor = Color.Yellow
        Me.Cursor = Cursors.No
    End Sub 'mouse click preso su etichetta

    ''' <summary>
    ''' On release over a different LabelCP label within the limits, that label becomes
    ''' LabelDestination while CopyProgram runs. Every exit path restores the source to light gray
    ''' and clears LabelSource.
    ''' </summary>
    Private Sub Label_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCP14.MouseUp, LabelCP21.MouseUp, LabelCP7.MouseUp, LabelCP13.MouseUp, LabelCP12.MouseUp, LabelCP6.MouseUp, LabelCP5.MouseUp, LabelCP15.MouseUp, LabelCP19.MouseUp, LabelCP18.MouseUp, LabelCP17.MouseUp, LabelCP16.MouseUp, LabelCP11.MouseUp, LabelCP10.MouseUp, LabelCP9.MouseUp, LabelCP8.MouseUp, LabelCP4.MouseUp, LabelCP3.MouseUp, LabelCP2.MouseUp, LabelCP20.MouseUp, LabelCP1.MouseUp
        Me.Pressed = False
        Me.Cursor = Cursors.Default
        Dim PosX As Object = e.X + sender.left
        Dim PosY As Object = e.Y + sender.top
        If PosX < Me.LabelX_min OrElse PosX > Me.LabelX_max Then
            Me.LabelSource.BackColor = Color.LightGray
            Me.LabelSource = Nothing
            Exit Sub
        End If
        If PosY < Me.LabelY_min OrElse PosY > Me.LabelY_max Then
            Me.LabelSource.BackColor = Color.LightGray
            Me.LabelSource = Nothing
            Exit Sub
        End If
        For Each c As Object In Me.tp3.Controls
            If c.Name.Contains("LabelCP") Then
                Dim TopC As Object = c.Top
                Dim BottomC As Object = TopC + c.Height
                If PosY >= TopC AndAlso PosY <= BottomC Then
                    ' Dropping a label on itself skips the copy.
                    If Me.LabelSource.Name <> c.Name Then
                        Me.LabelDestination = c
                        CopyProgram()
                        Me.LabelDestination = Nothing
                    End If
                    Me.LabelSource.BackColor = Color.LightGray
                    Me.LabelSource = Nothing
                    Exit Sub
                End If
            End If
        Next
        Me.LabelSource.BackColor = Color.LightGray
        Me.LabelSource = Nothing
    End Sub 'se sopra una etichetta definita di programma (LabelCP..) attiva la copia

End Class
