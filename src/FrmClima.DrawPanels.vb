' Builds a grid of 48 columns of two-half cells inside each light-green row panel of Panel2, and
' lets the user set each cell's level (0, 1 or 2 coloured halves) by clicking it or by dragging
' across a row. When no drag is active, hovering a cell shows its level in a tooltip. Dragging
' from one LabelCP label to another copies the whole pattern of one row onto another. Grid
' dragging shares OnDrag, LevelDrag and MousePointerPosition. Copying shares Pressed, LabelSource
' and LabelDestination. DrawPanels must run first, because every other handler finds cells through
' the control names and Parent links it creates.
Partial Public Class FrmClima
    Inherits System.Windows.Forms.Form

    'CopyAndPaste

    Private Sub DrawPanels()
        ' Px holds the width correction for a row. It stays 0 when there is no light-green panel,
        ' and after the loop it holds the value from the last row only.
        Dim Px As Single = 0
        Dim Pcontrol As Object

        ' Only Panel children whose BackColor is LightGreen are treated as rows. The part of each
        ' row's name after its first character must parse as a Byte, because it is built into the
        ' child names.
        For Each Pcontrol In Panel2.Controls
            If TypeOf Pcontrol Is Panel Then
                If CType(Pcontrol.BackColor, Color) = Color.LightGreen Then
                    For P = 1 To 48
                        'SUB PANEL
                        Dim P_sub As New Panel
                        P_sub.BorderStyle = 0
                        P_sub.BackColor = Color.Transparent
                        P_sub.Height = Pcontrol.Height
                        ' Width is an Integer, so the fractional quotient is rounded. For example,
                        ' a row 500 wide gives 500/48 ≈ 10.42, so each cell is 10 wide.
                        P_sub.Width = Pcontrol.Width / 48

                        If P = 1 Then
                            ' In that example, Px = 10*48 - 500 = -20. The row is later shrunk by
                            ' this amount so the 48 cells fill it exactly.
                            Px = (P_sub.Width * 48) - Pcontrol.Width
                        End If

                        ' Columns are numbered 1 to 48 from left to right, so column P starts
                        ' after P-1 cell widths.
                        P_sub.Left = P_sub.Width * (P - 1)
                        P_sub.Top = 0
                        ' For example, row "P3" and column 5 give "P03_05". L_MouseMove rebuilds
                        ' this exact pattern to find a column, so the two formats must stay in
                        ' step.
                        P_sub.Name = "P" & Format(CByte(Pcontrol.Name.Substring(1)), "00") & "_" & Format(P, "00")
                        Pcontrol.Controls.Add(P_sub)

                        'SUBSUB PANEL
                        Dim L_labelU As New Label
                        ' This label sits in the bottom half and gets the suffix "_D", while the
                        ' label named L_labelD is the top half with suffix "_U". Other handlers
                        ' tell the halves apart only by whether the name contains "U".
                        L_labelU.BorderStyle = 0
                        L_labelU.BackColor = Color.Transparent
                        L_labelU.Height = P_sub.Height / 2
                        L_labelU.Width = P_sub.Width
                        L_labelU.Left = 0
                        L_labelU.Top = P_sub.Height / 2
                        L_labelU.Name = "L" & Format(CByte(Pcontrol.Name.Substring(1)), "00") & "_" & Format(P, "00") & "_D"
                        ' Both halves share the same handlers, so clicking or dragging either
                        ' label acts on the whole cell through its Parent.
                        AddHandler L_labelU.Click, AddressOf L_Click
                        AddHandler L_labelU.DoubleClick, AddressOf L_Click
                        AddHandler L_labelU.MouseDown, AddressOf L_MouseDown
                        AddHandler L_labelU.MouseUp, AddressOf L_MouseUp
                        AddHandler L_labelU.MouseMove, AddressOf L_MouseMove
                        P_sub.Controls.Add(L_labelU)

                        Dim L_labelD As New Label
                        L_labelD.BorderStyle = 0
                        L_labelD.BackColor = Color.Transparent
                        L_labelD.Height = P_sub.Height / 2
                        L_labelD.Width = P_sub.Width
                        L_labelD.Left = 0
                        L_labelD.Top = 0
                        L_labelD.Name = "L" & Format(CByte(Pcontrol.Name.Substring(1)), "00") & "_" & Format(P, "00") & "_U"
                        AddHandler L_labelD.Click, AddressOf L_Click
                        AddHandler L_labelD.DoubleClick, AddressOf L_Click
                        AddHandler L_labelD.MouseDown, AddressOf L_MouseDown
                        AddHandler L_labelD.MouseUp, AddressOf L_MouseUp
                        AddHandler L_labelD.MouseMove, AddressOf L_MouseMove
                        P_sub.Controls.Add(L_labelD)

                    Next P
                    ' Shrinks or widens the row so it ends exactly at the right edge of the 48th
                    ' cell.
                    Pcontrol.Width += Px

                End If
            End If
        Next Pcontrol
        ' Panel2 and PictureBox1 are adjusted once, using the last row's Px. This matches every
        ' row only if all light-green rows have the same width.
        Panel2.Width += Px
        PictureBox1.Width += Px
    End Sub

    ''' <summary>
    ''' Counts the coloured halves of the clicked cell and moves it to the next level: 0 makes the
    ''' bottom red, 1 makes the top red, and 2 clears both. Each click on either half advances the
    ''' cycle by one step.
    ''' </summary>
    Private Sub L_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim L_label_LD As New Label
        Dim L_label_LU As New Label
        Dim P_Points As Byte
        For Each L_label As Label In CType(CType(sender, Object).parent, Panel).Controls
            If L_label.BackColor <> Color.Transparent Then P_Points += 1

            ' Only the top label's name contains "U". So L_label_LD ends up holding the top half
            ' and L_label_LU the bottom half.
            If L_label.Name.Contains("U") Then
                L_label_LD = L_label
            Else
                L_label_LU = L_label
            End If
        Next L_label

        Select Case P_Points
            Case 0 'fuori
                L_label_LU.BackColor = Color.Red
            ' This case assumes the single coloured half is the bottom one and simply colours the
            ' top.
            Case 1 '10 - 11
                L_label_LD.BackColor = Color.Red
            Case 2 '20 - 21
                L_label_LU.BackColor = Color.Transparent
                L_label_LD.BackColor = Color.Transparent
        End Select

    End Sub

    ''' <summary>
    ''' Returns how many labels beside L are not transparent, which is 0 to 2 for a cell built by
    ''' DrawPanels. It relies on the implicit function result starting at 0.
    ''' </summary>
    Private Function GetLevel(ByVal L As Object) As Byte
        For Each L_label As Label In CType(L, Object).parent.controls
            If L_label.BackColor <> Color.Transparent Then GetLevel += 1
        Next L_label
    End Function

    Private Sub L_MouseDown(ByVal sender As Object, ByVal e As EventArgs)
        ' The level is captured once at the press and then painted onto every cell the drag
        ' reaches.
        LevelDrag = GetLevel(sender)
        OnDrag = True
        Cursor = Cursors.Cross
    End Sub

    Private Sub L_MouseUp(ByVal sender As Object, ByVal e As EventArgs)
        OnDrag = False
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' While dragging, e carries coordinates relative to the pressed label. Positions outside its
    ''' bounds therefore tell which neighbouring column the pointer is over.
    ''' </summary>
    Private Sub L_MouseMove(ByVal sender As Object, ByVal e As EventArgs)
        If OnDrag = True Then
            MousePointerPosition = e

            Dim X As Integer = MousePointerPosition.X
            Dim Y As Integer = MousePointerPosition.Y
            Dim H As Integer = sender.Height
            Dim W As Integer = sender.Width
            Dim Q As Integer

            ' A pointer still inside the pressed label changes nothing.
            If X > 0 AndAlso X <= W AndAlso Y > 0 AndAlso Y <= H Then 'From ok = nessuna modifica
            Else
                ' Q is the column offset. Integer division truncates toward zero, so positive
                ' overshoots get one added. With W=10: X=25 gives 15\10=1, then 2 columns right;
                ' X=-5 gives -15\10=-1; X=5 with Y outside gives -5\10=0, the same column.
                Q = (X - W) \ W
                If (X - W) > 0 Then Q += 1 '+1
                Dim Lx As Panel

                ' For a name like "L03_05_D", characters 4–5 give column 05 and character 7 gives
                ' the half.
                Dim P As Byte = CByte(sender.Name.Substring(4, 2))

                'ORMAI DA EVITARE
                If P + Q <= 48 AndAlso P + Q >= 0 AndAlso sender.Name.Substring(7) = "D" AndAlso (Y >= H OrElse Y <= -H) AndAlso (sender.Name.Substring(7) = "D") Then
                ElseIf P + Q <= 48 AndAlso P + Q >= 0 AndAlso sender.Name.Substring(7) = "U" AndAlso (Y >= 2 * H OrElse Y <= 0) AndAlso (sender.Name.Substring(7) = "U") Then
                ElseIf P + Q <= 48 AndAlso P + Q >= 0 Then

                    'PASSO DI RANDAMENTO LENTO 10 - 11
                    P += Q
                    ' The two empty branches above skip moves where the pointer is vertically off
                    ' the cell's two halves: beyond H below or above the bottom label, or beyond
                    ' 2H below or at/above 0 for the top label. If no column matches (P reaching
                    ' 0, since columns start at 1), the colours land on these unattached new
                    ' labels and nothing visible changes.
                    Dim L_labelU As New Label
                    Dim L_labelD As New Label

                    ' Searches the row panel for column P. Lx.Parent.Name supplies the row number,
                    ' so the built string matches DrawPanels' sub-panel naming.
                    For Each Lx In sender.Parent.Parent.controls
                        If Lx.Name.Contains("P" & Format(CByte(Lx.Parent.Name.Substring(1)), "00") & "_" & Format(P, "00")) Then
                            For Each L_label As Label In Lx.Controls
                                If L_label.Name.Contains("U") Then 'up
                                    L_labelU = L_label
                                Else
                                    L_labelD = L_label 'down
                                End If
                            Next L_label
                            ' Stops at the first match. Leaving the loop without a match also
                            ' reaches GoOn.
                            GoTo GoOn
                        End If

                    Next Lx
GoOn:
                    ' The levels mirror L_Click: 1 colours only the bottom half, and 2 colours
                    ' both halves.
                    Select Case LevelDrag
                        Case 0
                            L_labelD.BackColor = Color.Transparent
                            L_labelU.BackColor = Color.Transparent
                        Case 1
                            L_labelD.BackColor = Color.Red
                            L_labelU.BackColor = Color.Transparent
                        Case 2
                            L_labelD.BackColor = Color.Red
                            L_labelU.BackColor = Color.Red
                    End Select

                End If
            End If
        Else
            ' Without a drag, the tooltip shows the hovered cell's level: "OFF" for 0, and
            ' upper-cased SetMenu.QWE entries 268 and 269 for levels 1 and 2.
            Dim Lvl As String
            Select Case GetLevel(sender)
                Case 0
                    Lvl = "OFF"
                Case 1
                    Lvl = CType(SetMenu.QWE(268), String)
                    Lvl = Lvl.ToUpper
                Case 2
                    Lvl = CType(SetMenu.QWE(269), String)
                    Lvl = Lvl.ToUpper
            End Select
            ToolTip1.SetToolTip(CType(sender, Control), Lvl)
        End If
    End Sub

    ''' <summary>
    ''' Handles MouseMove, not MouseDown, of the 14 LabelCP labels, and acts only after
    ''' Label_MouseDown has set Pressed. Adding the sender's Left and Top turns label-relative
    ''' coordinates into the container's coordinates, so they compare with the LabelX/LabelY bounds
    ''' and with the positions of TP3's children.
    ''' </summary>
    Private Sub Label_M_Down(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCP1.MouseMove, LabelCP2.MouseMove, LabelCP3.MouseMove, LabelCP4.MouseMove, LabelCP9.MouseMove, LabelCP8.MouseMove, LabelCP5.MouseMove, LabelCP6.MouseMove, LabelCP7.MouseMove, LabelCP10.MouseMove, LabelCP11.MouseMove, LabelCP12.MouseMove, LabelCP13.MouseMove, LabelCP14.MouseMove
        If Not Pressed Then Exit Sub

        Dim m_X, m_Y
        'Coordinate del cursore

        m_X = e.X + sender.left
        m_Y = e.Y + sender.top

        If m_X < LabelX_min OrElse m_X > LabelX_max Then
            Cursor = Cursors.No
            Exit Sub
        Else
            If m_Y < LabelY_min OrElse m_Y > LabelY_max Then
                Cursor = Cursors.No
                Exit Sub
            End If
        End If

        Dim cond As Object
        Dim L_Top, L_Bottom
        ' A drop target is chosen by vertical position only. Any LabelCP in TP3 whose span
        ' contains m_Y, other than the source, shows the Cross cursor.
        For Each cond In TP3.Controls
            If cond.Name.Contains("LabelCP") Then
                L_Top = cond.Top
                L_Bottom = L_Top + cond.Height

                If m_Y >= L_Top AndAlso m_Y <= L_Bottom AndAlso LabelSource.Name <> cond.Name Then
                    Cursor = Cursors.Cross
                    Exit Sub
                End If
            End If
        Next
        Cursor = Cursors.No

    End Sub

    ''' <summary>
    ''' Starts a copy drag. The source stays Yellow until Label_MouseUp restores LightGray, and the
    ''' cursor starts as No because the source is not a valid target.
    ''' </summary>
    Private Sub Label_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCP1.MouseDown, LabelCP2.MouseDown, LabelCP3.MouseDown, LabelCP4.MouseDown, LabelCP9.MouseDown, LabelCP8.MouseDown, LabelCP5.MouseDown, LabelCP6.MouseDown, LabelCP7.MouseDown, LabelCP10.MouseDown, LabelCP11.MouseDown, LabelCP12.MouseDown, LabelCP13.MouseDown, LabelCP14.MouseDown
        Pressed = True
        LabelSource = sender
        sender.backcolor = Color.Yellow

        Cursor = Cursors.No

    End Sub

    ''' <summary>
    ''' Uses the same hit test as Label_M_Down. Every exit path restores the source to LightGray and
    ''' clears LabelSource, whether or not a copy happened.
    ''' </summary>
    Private Sub Label_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCP1.MouseUp, LabelCP2.MouseUp, LabelCP3.MouseUp, LabelCP4.MouseUp, LabelCP9.MouseUp, LabelCP8.MouseUp, LabelCP5.MouseUp, LabelCP6.MouseUp, LabelCP7.MouseUp, LabelCP10.MouseUp, LabelCP11.MouseUp, LabelCP12.MouseUp, LabelCP13.MouseUp, LabelCP14.MouseUp
        Pressed = False
        Cursor = Cursors.Default

        'Coordinate del cursore
        Dim m_X, m_Y
        m_X = e.X + sender.left
        m_Y = e.Y + sender.top

        If m_X < LabelX_min OrElse m_X > LabelX_max Then
            LabelSource.BackColor = Color.LightGray
            LabelSource = Nothing
            Exit Sub
        Else
            If m_Y < LabelY_min OrElse m_Y > LabelY_max Then
                LabelSource.BackColor = Color.LightGray
                LabelSource = Nothing
                Exit Sub
            End If
        End If

        Dim cond As Object
        Dim L_Top, L_Bottom
        For Each cond In TP3.Controls
            If cond.Name.Contains("LabelCP") Then
                L_Top = cond.Top
                L_Bottom = L_Top + cond.Height
                If m_Y >= L_Top AndAlso m_Y <= L_Bottom Then
                    If LabelSource.Name <> cond.Name Then
                        LabelDestination = cond
                        ' CopyProgram reads both LabelSource and LabelDestination, so they are set
                        ' before the call and cleared after it.
                        CopyProgram()
                        LabelDestination = Nothing
                    End If
                    LabelSource.BackColor = Color.LightGray
                    LabelSource = Nothing
                    Exit Sub
                End If
            End If
        Next
        LabelSource.BackColor = Color.LightGray
        LabelSource = Nothing
    End Sub

    ''' <summary>
    ''' Maps LabelCPn to the Panel2 row panel numbered n. For example, "LabelCP12" gives
    ''' Substring(7) = "12", which matches a row such as "P12". The name length limit of 3 keeps the
    ''' search to short row names.
    ''' </summary>
    Private Sub CopyProgram()
        Dim L_Pannelx As New Panel
        Dim L_panelS As New Panel
        Dim P_Source As Byte = CByte(LabelSource.Name.Substring(7))
        Dim P_Destination As Byte = CByte(LabelDestination.Name.Substring(7))
        For Each Pcontrol In Panel2.Controls
            If TypeOf Pcontrol Is Panel Then 'è un pannello
                If Pcontrol.Name.Length <= 3 Then 'PC0x
                    If P_Source = CByte(Pcontrol.Name.Substring(1)) Then
                        L_Pannelx = Pcontrol
                        Exit For
                    End If
                End If
            End If
        Next Pcontrol

        ' L_panelS receives the destination row, despite its name.
        For Each Pcontrol In Panel2.Controls
            If TypeOf Pcontrol Is Panel Then 'è un pannello
                If Pcontrol.Name.Length <= 3 Then 'PC0x
                    If P_Destination = CByte(Pcontrol.Name.Substring(1)) Then
                        L_panelS = Pcontrol
                        Exit For
                    End If
                End If
            End If
        Next Pcontrol
        ' Writes one character per label, "1" for Red and "0" otherwise. Within each column the
        ' bottom label comes first because DrawPanels adds it first, giving 96 characters for 48
        ' columns.
        Dim Binary As String
        For Each p_sub As Panel In L_Pannelx.Controls
            For Each L As Label In p_sub.Controls

                ' Only Red counts as set, so any other non-transparent colour is copied as
                ' cleared.
                If L.BackColor = Color.Red Then
                    Binary += "1"
                Else
                    Binary += "0"
                End If
            Next
        Next

        ' Walks the destination in the same column and label order, keeping i in step. This
        ' depends on both rows having the identical layout that DrawPanels builds.
        Dim i As Integer = 0
        For Each p_sub As Panel In L_panelS.Controls
            For Each L As Label In p_sub.Controls
                If Binary(i) = "0" Then
                    L.BackColor = Color.Transparent
                Else
                    L.BackColor = Color.Red
                End If
                i += 1
            Next
        Next

    End Sub

End Class
