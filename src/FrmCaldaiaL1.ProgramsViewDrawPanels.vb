' Draws and edits a grid of time slots: each light-green panel inside Panel1 is one row of 48
' columns, and each column shows a level from 0 to 2 with two stacked labels (none red, lower red,
' or both red). DrawPanels builds the columns and their labels, and ProgramsView then colours them
' from the packed bytes in VarGlobal.ProgrammiOrari. ProgramsView finds columns and labels only by
' the names DrawPanels gives them, so it paints nothing before DrawPanels has run. A click cycles
' one column's level, and dragging copies the pressed column's level onto the columns the pointer
' crosses, using the shared OnDrag, LevelDrag and MousePointerPosition fields. A separate
' drag-and-drop between the LabelCP labels uses Pressed, LabelSource and LabelDestination and
' calls CopyProgram on a valid drop.
Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    Private Sub ProgramsView()
        ' Holds 21 rows by 48 slots, indexed from 0.
        Dim PrgGiorno(20, 47) As Byte
        Dim Giorno, Fascia As Byte
        ' 252 bytes times 4 slots gives 1008 = 21 × 48. Each byte packs four 2-bit slot values,
        ' lowest bits first. For example, byte 6 unpacks to 2, 1, 0, 0.
        For i = 0 To 251
            PrgGiorno(Giorno, Fascia) = CInt(VarGlobal.ProgrammiOrari(i) And 3)
            Fascia += 1
            PrgGiorno(Giorno, Fascia) = CInt((VarGlobal.ProgrammiOrari(i) \ 4) And 3)
            Fascia += 1
            PrgGiorno(Giorno, Fascia) = CInt((VarGlobal.ProgrammiOrari(i) \ 16) And 3)
            Fascia += 1
            PrgGiorno(Giorno, Fascia) = CInt((VarGlobal.ProgrammiOrari(i) \ 64) And 3)
            Fascia += 1
            ' After 48 slots the next byte starts a new row.
            If Fascia = 48 Then
                Fascia = 0
                Giorno += 1
            End If
        Next
        For Each TabPageControl In Panel1.Controls
            If Not TypeOf (TabPageControl) Is Panel Then Continue For 'Salto tutti gli oggetti che non siano Panel
            If TabPageControl.BackColor = Color.LightGreen Then

                ' The row number after the first character is 1-based, so it is reduced by one
                ' when indexing PrgGiorno.
                Dim NumGiorno As Byte = TabPageControl.Name.Substring(1)

                For Each ori As Panel In TabPageControl.Controls

                    ' Column panels are named like "P03_07", so characters 4 and 5 give the
                    ' 1-based slot.
                    Dim NumFascia As Byte = ori.Name.Substring(4, 2)

                    ' A value of 3 matches no case, and that column's labels keep their current
                    ' colours.
                    Select Case CInt(PrgGiorno(NumGiorno - 1, NumFascia - 1))

                        Case 0
                            For Each LabelControl As Label In ori.Controls
                                LabelControl.BackColor = Color.Transparent
                            Next
                        ' Level 1 colours only the lower "D" label, the same encoding used by
                        ' L_Click and the drag.
                        Case 1
                            For Each LabelControl As Label In ori.Controls
                                If LabelControl.Name.Substring(7) = "U" Then
                                    LabelControl.BackColor = Color.Transparent
                                Else
                                    LabelControl.BackColor = Color.Red
                                End If
                            Next
                        Case 2
                            For Each LabelControl As Label In ori.Controls
                                LabelControl.BackColor = Color.Red
                            Next
                    End Select

                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds 48 column panels to each light-green row, each holding an upper "U" label and a lower
    ''' "D" label wired to the click and drag handlers.
    ''' </summary>
    Private Sub DrawPanels()

        Dim scartoL1 As Single = 0

        For Each TabPageControl In Panel1.Controls
            If Not TypeOf (TabPageControl) Is Panel Then Continue For 'Salto tutti gli oggetti che non siano Panel
            If TabPageControl.BackColor = Color.LightGreen Then
                For Ori As Integer = 1 To 48
                    Dim PanelLabels As New Panel

                    PanelLabels.BorderStyle = BorderStyle.None
                    PanelLabels.BackColor = Color.Transparent
                    PanelLabels.Height = TabPageControl.Height
                    ' Width is an Integer, so the division is rounded. For a 1000-pixel row, 1000
                    ' / 48 = 20.83 becomes 21.
                    PanelLabels.Width = TabPageControl.Width / 48

                    If Ori = 1 Then
                        ' Measures how far 48 rounded columns overshoot the row. For example, 21 ×
                        ' 48 − 1000 = 8. The value is negative when the width was rounded down.
                        scartoL1 = (PanelLabels.Width * 48) - TabPageControl.Width
                    End If

                    PanelLabels.Left = PanelLabels.Width * (Ori - 1)
                    PanelLabels.Top = 0
                    ' A row named with a number after its first character, such as 3, gives column
                    ' names like "P03_07". ProgramsView and L_MouseMove parse these names by fixed
                    ' positions.
                    PanelLabels.Name = "P" & Format(CByte(TabPageControl.Name.Substring(1)), "00") & "_" & Format(Ori, "00")
                    TabPageControl.Controls.Add(PanelLabels)

                    Dim Label1 As New Label
                    Label1.BorderStyle = BorderStyle.None
                    Label1.BackColor = Color.Transparent
                    ' The lower half of the column is the "D" label, which is coloured first at
                    ' level 1.
                    Label1.Height = PanelLabels.Height / 2
                    Label1.Width = PanelLabels.Width
                    Label1.Left = 0
                    Label1.Top = PanelLabels.Height / 2
                    Label1.Name = "L" & Format(CByte(TabPageControl.Name.Substring(1)), "00") & "_" & Format(Ori, "00") & "_D"
                    ' Routing DoubleClick to L_Click as well means a quick second click still
                    ' advances the level.
                    AddHandler Label1.Click, AddressOf L_Click
                    AddHandler Label1.DoubleClick, AddressOf L_Click
                    AddHandler Label1.MouseDown, AddressOf L_MouseDown
                    AddHandler Label1.MouseUp, AddressOf L_MouseUp
                    AddHandler Label1.MouseMove, AddressOf L_MouseMove
                    PanelLabels.Controls.Add(Label1)

                    Dim Label2 As New Label
                    Label2.BorderStyle = BorderStyle.None
                    Label2.BackColor = Color.Transparent
                    Label2.Height = PanelLabels.Height / 2
                    Label2.Width = PanelLabels.Width
                    Label2.Left = 0
                    ' The upper half is the "U" label, which is red only at level 2.
                    Label2.Top = 0
                    Label2.Name = "L" & Format(CByte(TabPageControl.Name.Substring(1)), "00") & "_" & Format(Ori, "00") & "_U"
                    AddHandler Label2.Click, AddressOf L_Click
                    AddHandler Label2.DoubleClick, AddressOf L_Click
                    AddHandler Label2.MouseDown, AddressOf L_MouseDown
                    AddHandler Label2.MouseUp, AddressOf L_MouseUp
                    AddHandler Label2.MouseMove, AddressOf L_MouseMove
                    PanelLabels.Controls.Add(Label2)

                Next

                ' Widening the row by the overshoot makes it exactly 48 columns wide.
                TabPageControl.Width += scartoL1
            End If
        Next
        ' Uses the scartoL1 of the last row processed, and stays 0 when Panel1 has no light-green
        ' panel.
        Panel1.Width += scartoL1
        PictureBox1.Width += scartoL1
        PictureBox2.Width += scartoL1
        PictureBox3.Width += scartoL1
    End Sub

    ''' <summary>
    ''' Counts the column's coloured labels to get its level, then advances it 0 → 1 → 2 → 0 by
    ''' colouring the lower label, then the upper label, then clearing both.
    ''' </summary>
    Private Sub L_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim U, L As New Label
        Dim LevelClicked As Byte
        For Each Ori As Label In CType(sender.parent, Panel).Controls
            If Not Ori.BackColor = Color.Transparent Then
                LevelClicked += 1
            End If
            ' Only the upper label's name contains "U", so the other label found is the lower "D"
            ' one.
            If Ori.Name.Contains("U") Then
                U = Ori
            Else
                L = Ori
            End If
        Next
        Select Case LevelClicked
            Case 0
                L.BackColor = Color.Red
            Case 1
                U.BackColor = Color.Red
            Case 2
                L.BackColor = Color.Transparent
                U.BackColor = Color.Transparent
        End Select
    End Sub

    ''' <summary>
    ''' Returns how many of the label's column siblings are not transparent, which is the column
    ''' level from 0 to 2.
    ''' </summary>
    Private Function GetLevel(ByVal L As Object) As Byte
        Dim CurLevel As Byte
        For Each Ori As Label In L.parent.controls
            If Not Ori.BackColor = Color.Transparent Then
                CurLevel += 1
            End If
        Next
        GetLevel = CurLevel
    End Function

    Private Sub L_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Stores the pressed column's level so that L_MouseMove can paint it onto other columns.
        LevelDrag = GetLevel(sender)
        OnDrag = True
        Me.Cursor = Cursors.Cross
    End Sub
    Private Sub L_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs)
        OnDrag = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub L_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs)

        If OnDrag Then
            ' While the button is held, the pressed label keeps the mouse capture, so X and Y stay
            ' relative to that label even outside it.
            MousePointerPosition = e
            Dim X As Integer = MousePointerPosition.X
            Dim Y As Integer = MousePointerPosition.Y

            Dim H As Integer = sender.Height
            Dim W As Integer = sender.Width

            If X > 0 AndAlso X <= W AndAlso Y > 0 AndAlso Y <= H Then
                Exit Sub 'Nothing to do on the same panel, so exit sub
            End If

            ' Converts the horizontal offset into a column step. With W = 21, X = 30 gives 9 \ 21
            ' = 0, plus 1, so the step is 1. X = −5 gives −26 \ 21 = −1.
            Dim delta As Integer = (X - W) \ W
            If (X - W) > 0 Then
                delta += 1
            End If

            ' The label name "L03_07_D" yields the 1-based column "07".
            Dim CurrentColumn As Byte = sender.Name.Substring(4, 2)

            ' A column of 0 passes this check but matches no panel name, so only the placeholder
            ' labels from the search below are painted.
            If CurrentColumn + delta > 48 Then
                Exit Sub
            ElseIf CurrentColumn + delta < 0 Then
                Exit Sub
            End If

            Dim up_down As String = sender.Name.Substring(7)


            ' The pointer may move vertically only within the column's own two halves: from −H to
            ' H for the lower label and from 0 to 2H for the upper one.
            If up_down = "D" Then
                If Y >= H Then
                    'sono in fondo
                    Exit Sub
                ElseIf Y <= -H Then
                    'sono in alto
                    Exit Sub
                End If
            End If

            If up_down = "U" Then
                If Y >= (2 * H) Then
                    'sono in fondo
                    Exit Sub
                ElseIf Y <= 0 Then
                    'sono in alto
                    Exit Sub
                End If
            End If

            Dim IncoerentColumn As Byte = CurrentColumn + delta
            Dim U, L As New Label
            ' Searches only the sibling columns in the same row for the panel whose name carries
            ' the target column number.
            For Each DestinationPanel As Panel In sender.parent.parent.controls
                If DestinationPanel.Name.Contains("P" & Format(CByte(DestinationPanel.Parent.Name.Substring(1)), "00") & "_" & Format(IncoerentColumn, "00")) Then
                    For Each Ori As Label In DestinationPanel.Controls
                        If Ori.Name.Contains("U") Then
                            U = Ori
                        Else
                            L = Ori
                        End If
                    Next
                    Exit For
                End If
            Next
            ' Applies the dragged level with the same colour encoding as ProgramsView.
            Select Case LevelDrag
                Case 0
                    L.BackColor = Color.Transparent
                    U.BackColor = Color.Transparent
                Case 1
                    L.BackColor = Color.Red
                    U.BackColor = Color.Transparent
                Case 2
                    L.BackColor = Color.Red
                    U.BackColor = Color.Red
            End Select
        Else
            ' When not dragging, the tooltip shows the hovered column's level: "OFF", or the
            ' strings at indices 268 and 269 in upper case.
            Dim ToolTipText As String = Nothing
            Dim LevelLabel As Byte = GetLevel(sender)
            Select Case LevelLabel
                Case 0
                    ToolTipText = "OFF"
                Case 1
                    ToolTipText = SetMenu.QWE(268)
                    ToolTipText = ToolTipText.ToUpper
                Case 2
                    ToolTipText = SetMenu.QWE(269)
                    ToolTipText = ToolTipText.ToUpper
            End Select

            ToolTip1.SetToolTip(sender, ToolTipText)
        End If
    End Sub

    ''' <summary>
    ''' While a LabelCP drag is active, shows a Cross cursor only over a valid drop target. The
    ''' pointer must be inside the LabelX and LabelY bounds and inside a LabelCP label other than
    ''' the source.
    ''' </summary>
    Private Sub Label_M_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCP1.MouseMove, LabelCP13.MouseMove, LabelCP12.MouseMove, LabelCP6.MouseMove, LabelCP5.MouseMove, LabelCP15.MouseMove, LabelCP19.MouseMove, LabelCP18.MouseMove, LabelCP17.MouseMove, LabelCP16.MouseMove, LabelCP11.MouseMove, LabelCP10.MouseMove, LabelCP9.MouseMove, LabelCP8.MouseMove, LabelCP4.MouseMove, LabelCP3.MouseMove, LabelCP2.MouseMove, LabelCP20.MouseMove, LabelCP14.MouseMove, LabelCP21.MouseMove, LabelCP7.MouseMove
        If Pressed = False Then Exit Sub

        ' Adding the label's Left and Top converts event coordinates to its container's
        ' coordinates. MouseY holds the horizontal value and MouseX the vertical one, matching the
        ' LabelX and LabelY bounds they are compared with.
        Dim MouseY As Object = e.X + sender.left
        Dim MouseX As Object = e.Y + sender.top

        If MouseY < LabelX_min OrElse MouseY > LabelX_max Then
            Me.Cursor = Cursors.No
        ElseIf MouseX < LabelY_min OrElse MouseX > LabelY_max Then
            Me.Cursor = Cursors.No
        Else
            ' Only the vertical span of each LabelCP label is tested, since the horizontal
            ' position is already limited by LabelX_min and LabelX_max.
            For Each TP3control As Object In TP3.Controls
                If TP3control.Name.Contains("LabelCP") Then
                    Dim V1 As Object = TP3control.Top
                    Dim V2 As Object = V1 + TP3control.Height
                    If MouseX >= V1 AndAlso MouseX <= V2 AndAlso LabelSource.Name <> TP3control.Name Then 'il cursore è in una label diversa da quella attiva, permetto il rilascio lì
                        Me.Cursor = Cursors.Cross
                        Exit Sub
                    End If
                End If
            Next
            Me.Cursor = Cursors.No 'il cursore non è in nessuna label, non permetto il rilascio lì
        End If
    End Sub
    ''' <summary>
    ''' Starts a LabelCP drag by recording and highlighting the source. The No cursor shows that the
    ''' source itself is not a drop target.
    ''' </summary>
    Private Sub Label_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCP1.MouseDown, LabelCP13.MouseDown, LabelCP12.MouseDown, LabelCP6.MouseDown, LabelCP5.MouseDown, LabelCP15.MouseDown, LabelCP19.MouseDown, LabelCP18.MouseDown, LabelCP17.MouseDown, LabelCP16.MouseDown, LabelCP11.MouseDown, LabelCP10.MouseDown, LabelCP9.MouseDown, LabelCP8.MouseDown, LabelCP4.MouseDown, LabelCP3.MouseDown, LabelCP2.MouseDown, LabelCP20.MouseDown, LabelCP14.MouseDown, LabelCP21.MouseDown, LabelCP7.MouseDown
        Pressed = True
        LabelSource = sender
        sender.backcolor = Color.Yellow
        Me.Cursor = Cursors.No
    End Sub
    ''' <summary>
    ''' Ends the LabelCP drag with the same bounds and label test as Label_M_Down. Every path
    ''' restores the source to LightGray and clears LabelSource.
    ''' </summary>
    Private Sub Label_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCP1.MouseUp, LabelCP13.MouseUp, LabelCP12.MouseUp, LabelCP6.MouseUp, LabelCP5.MouseUp, LabelCP15.MouseUp, LabelCP19.MouseUp, LabelCP18.MouseUp, LabelCP17.MouseUp, LabelCP16.MouseUp, LabelCP11.MouseUp, LabelCP10.MouseUp, LabelCP9.MouseUp, LabelCP8.MouseUp, LabelCP4.MouseUp, LabelCP3.MouseUp, LabelCP2.MouseUp, LabelCP20.MouseUp, LabelCP14.MouseUp, LabelCP21.MouseUp, LabelCP7.MouseUp
        Pressed = False
        Me.Cursor = Cursors.Default
        Dim MouseY As Object = e.X + sender.left
        Dim MouseX As Object = e.Y + sender.top
        If MouseY < LabelX_min OrElse MouseY > LabelX_max Then
            LabelSource.BackColor = Color.LightGray
            LabelSource = Nothing
        ElseIf MouseX < LabelY_min OrElse MouseX > LabelY_max Then
            LabelSource.BackColor = Color.LightGray
            LabelSource = Nothing
        Else
            For Each TP3control As Object In TP3.Controls
                If TP3control.Name.Contains("LabelCP") Then
                    Dim V1 As Object = TP3control.Top
                    Dim V2 As Object = V1 + TP3control.Height
                    If MouseX >= V1 AndAlso MouseX <= V2 Then
                        ' LabelDestination is set only for the duration of the CopyProgram call.
                        ' Dropping on the source itself copies nothing.
                        If LabelSource.Name <> TP3control.Name Then 'Ho rilasciato sopra una label, verifico il rilascio su una label diversa dalla sorgente
                            LabelDestination = TP3control
                            CopyProgram()
                            LabelDestination = Nothing
                        End If
                        LabelSource.BackColor = Color.LightGray
                        LabelSource = Nothing
                        Exit Sub
                    End If
                End If
            Next
            'Non ho rilasciato dentro una label, rilascio l'oggetto sorgente
            LabelSource.BackColor = Color.LightGray
            LabelSource = Nothing
        End If
    End Sub

End Class
