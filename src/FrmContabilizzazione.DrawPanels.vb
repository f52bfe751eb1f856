' Builds a 48-slot grid inside each light-green strip panel of Panel2, where each slot holds an
' upper and a lower half label and the number of non-transparent halves (0, 1 or 2) is the slot's
' level. Clicking a half cycles its slot's level; pressing and dragging sideways paints the
' pressed slot's level onto the slots the pointer crosses, using the shared OnDrag and LevelDrag
' fields set on mouse down and read on mouse move. The LabelCP1–LabelCP14 labels in TP3 act as
' drag handles: dropping one onto another sets LabelSource and LabelDestination and then calls
' CopyProgram, which copies one strip's red pattern onto another. DrawPanels must run first,
' because every handler finds strips and slots by parsing the names it assigns.
Partial Public Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

#Region "Panels On Top"

    ''' <summary>
    ''' Each light-green strip's number is read from its name after the first character, so any such
    ''' name must parse to a Byte. Extra is overwritten for every strip, so Panel2 and PictureBox1
    ''' are widened by the value from the last strip processed.
    ''' </summary>
    Private Sub DrawPanels()
        Dim controllo As Object
        Dim Extra As Single = 0

        For Each controllo In Panel2.Controls
            If TypeOf (controllo) Is Panel Then
                If controllo.BackColor = Color.LightGreen Then
                    For ix As Integer = 1 To 48
                        Dim PanelL As New Panel
                        PanelL.BorderStyle = BorderStyle.None
                        PanelL.BackColor = Color.Transparent
                        PanelL.Height = controllo.Height
                        ' Dividing gives a fraction that is rounded when stored in the Integer
                        ' Width, so 48 slots may not fill the strip exactly.
                        PanelL.Width = controllo.Width / 48

                        ' The rounding error is measured once, on the first slot. For example, a
                        ' 500 px strip gives 500/48 ≈ 10.42, rounded to 10, so Extra = 480 − 500 =
                        ' −20 and the strip is later shrunk to 480.
                        If ix = 1 Then Extra = PanelL.Width * 48 - controllo.Width

                        PanelL.Left = PanelL.Width * (ix - 1)
                        PanelL.Top = 0
                        ' For example, strip "P3" with slot 7 gives "P03_07". MouseMove rebuilds
                        ' this exact pattern to find a target slot.
                        PanelL.Name = "P" & Format(CByte(controllo.Name.Substring(1)), "00") & "_" & Format(ix, "00")
                        controllo.Controls.Add(PanelL)
                        '----
                        Dim LabelL_D As New Label
                        LabelL_D.BorderStyle = BorderStyle.None
                        LabelL_D.BackColor = Color.Transparent
                        ' Each half label takes half the slot's height, so a slot's level shows as
                        ' how far its red fill reaches from the bottom.
                        LabelL_D.Height = PanelL.Height / 2
                        LabelL_D.Width = PanelL.Width
                        LabelL_D.Left = 0
                        LabelL_D.Top = PanelL.Height / 2
                        ' The fixed layout "Lss_nn_D" lets MouseMove read the slot number at
                        ' characters 4–5 and the half letter from character 7. Among these names,
                        ' only the upper half contains "U".
                        LabelL_D.Name = "L" & Format(CByte(controllo.Name.Substring(1)), "00") & "_" & Format(ix, "00") & "_D"
                        ' Both halves share the same handlers, so click and drag act on the whole
                        ' slot whichever half is hit.
                        AddHandler LabelL_D.Click, AddressOf L_Click
                        AddHandler LabelL_D.DoubleClick, AddressOf L_Click
                        AddHandler LabelL_D.MouseDown, AddressOf L_MouseDown
                        AddHandler LabelL_D.MouseUp, AddressOf L_MouseUp
                        AddHandler LabelL_D.MouseMove, AddressOf L_MouseMove
                        PanelL.Controls.Add(LabelL_D)
                        '----
                        Dim LabelL_U As New Label
                        LabelL_U.BorderStyle = BorderStyle.None
                        LabelL_U.BackColor = Color.Transparent
                        LabelL_U.Height = PanelL.Height / 2
                        LabelL_U.Width = PanelL.Width
                        LabelL_U.Left = 0
                        LabelL_U.Top = 0
                        LabelL_U.Name = "L" & Format(CByte(controllo.Name.Substring(1)), "00") & "_" & Format(ix, "00") & "_U"
                        AddHandler LabelL_U.Click, AddressOf L_Click
                        AddHandler LabelL_U.DoubleClick, AddressOf L_Click
                        AddHandler LabelL_U.MouseDown, AddressOf L_MouseDown
                        AddHandler LabelL_U.MouseUp, AddressOf L_MouseUp
                        AddHandler LabelL_U.MouseMove, AddressOf L_MouseMove
                        PanelL.Controls.Add(LabelL_U)
                        '----
                    Next

                    ' Trimming the strip to exactly 48 slot widths keeps the last slot flush with
                    ' the strip's right edge.
                    With controllo
                        .Width += Extra
                    End With
                End If
            End If
        Next

        ' The container and picture box are resized by the same amount so they keep matching the
        ' strip widths.
        Panel2.Width += Extra
        PictureBox1.Width += Extra
    End Sub

    ''' <summary>
    ''' The slot's level is read from how many of its labels are coloured, and then moved one step
    ''' in the cycle 0 → 1 (lower half red) → 2 (upper half red as well) → 0 (both cleared).
    ''' DoubleClick is routed here too, so a quick second click still advances the cycle.
    ''' </summary>
    Private Sub L_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim LabelU As New Label
        Dim LabelD As New Label
        Dim Script As Byte
        Dim Pannello As Panel
        Pannello = sender.parent

        For Each Label As Label In Pannello.Controls
            If Label.BackColor <> Color.Transparent Then
                Script += 1
            End If
            If Label.Name.Contains("U") Then
                LabelU = Label
            Else
                LabelD = Label
            End If
        Next

        ' A count outside 0–2 can't occur, because each slot only ever holds two labels.
        Select Case Script
            Case 0
                LabelD.BackColor = Color.Red
            Case 1
                LabelU.BackColor = Color.Red
            Case 2
                LabelD.BackColor = Color.Transparent
                LabelU.BackColor = Color.Transparent
        End Select
    End Sub

    ''' <summary>
    ''' The level is the number of coloured labels among the given label and its sibling in the same
    ''' slot. The implicit return value starts at 0, so an empty slot yields 0.
    ''' </summary>
    Private Function GetLevel(ByVal L As Object) As Byte
        For Each Label As Label In L.parent.controls
            If Label.BackColor <> Color.Transparent Then
                GetLevel += 1
            End If
        Next

    End Function

    ''' <summary>
    ''' MouseDown fires before Click, so LevelDrag captures the slot's level before the click
    ''' changes it.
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
    ''' While dragging, the pressed label keeps receiving mouse events, so X and Y are relative to
    ''' that label even when the pointer is over other slots. When not dragging, the handler only
    ''' refreshes the tooltip.
    ''' </summary>
    Private Sub L_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnDrag Then
            MousePointerPosition = DirectCast(e, System.Windows.Forms.MouseEventArgs)
            Dim LPosition As Integer = MousePointerPosition.X
            Dim HPosition As Integer = MousePointerPosition.Y
            Dim Altezza As Integer = sender.Height
            Dim Lunghezza As Integer = sender.Width
            ' While the pointer stays inside the pressed label, nothing is repainted.
            If LPosition > 0 AndAlso LPosition <= Lunghezza AndAlso HPosition > 0 AndAlso HPosition <= Altezza Then Exit Sub    'just to avoid Sub Flickering
            'NUMERO_PANNELLI_COPIATI
            Dim s1 As Integer = (LPosition - Lunghezza) \ Lunghezza
            If LPosition - Lunghezza > 0 Then
                s1 += 1
            End If
            '--------------------------------------
            Dim SomeByte As Byte = CByte(sender.Name.Substring(4, 2))
            ' A shift past slot 48 paints nothing. A target of exactly 0 passes this check but
            ' matches no slot, so the later colouring lands on the two unattached placeholder
            ' labels.
            If SomeByte + s1 > 48 Then
                '----out of boundary LimitiOrizzontali
            ElseIf SomeByte + s1 < 0 Then
                Exit Sub    'to avoid error--->
            Else
                ' These limits keep the pointer within the height of the whole slot row. The lower
                ' label sits half a slot down, so the valid Y range is −Altezza to Altezza for it
                ' and 0 to 2·Altezza for the upper label.
                Select Case sender.Name.Substring(7) 'Drawing per UP & DOWN Areas
                    Case "D"    'Down
                        If HPosition >= Altezza Then
                            '----out of boundary LimitiVerticali
                            Exit Sub
                        ElseIf HPosition <= -Altezza Then
                            Exit Sub      'to avoid error--->
                        End If
                    Case "U"    'Up
                        If HPosition >= 2 * Altezza Then
                            '----out of boundary LimitiVerticali
                            Exit Sub
                        ElseIf HPosition <= 0 Then
                            Exit Sub      'to avoid error--->
                        End If
                End Select

                Dim TargetByte As Byte = CByte(SomeByte + s1)
                Dim LUD As New Label
                Dim LDO As New Label
                ' The search covers the slots of the pressed label's own strip, so a drag never
                ' paints another strip.
                For Each Pannello As Panel In sender.parent.parent.controls
                    If Pannello.Name.Contains("P" & Format(CByte(Pannello.Parent.Name.Substring(1)), "00") & "_" & Format(TargetByte, "00")) Then
                        For Each LS As Label In Pannello.Controls
                            If LS.Name.Contains("U") Then
                                LUD = LS
                            Else
                                LDO = LS
                            End If
                        Next
                        Exit For
                    End If
                Next

                ' The target slot copies the level captured at MouseDown: 0 clears both halves, 1
                ' colours only the lower half, and 2 colours both.
                Select Case LevelDrag
                    Case 0
                        LDO.BackColor = Color.Transparent
                        LUD.BackColor = Color.Transparent
                    Case 1
                        LDO.BackColor = Color.Red
                        LUD.BackColor = Color.Transparent
                    Case 2
                        LDO.BackColor = Color.Red
                        LUD.BackColor = Color.Red
                End Select

            End If
        Else
            Dim msg As String = Nothing
            ' A new tooltip text is set on every move when not dragging; a level of 0 shows "OFF",
            ' and levels 1 and 2 show upper-cased texts from SetMenu.QWE.
            Select Case GetLevel(sender)
                Case 0
                    msg = "OFF"
                Case 1
                    msg = SetMenu.QWE(268)
                    msg = msg.ToUpper
                Case 2
                    msg = SetMenu.QWE(269)
                    msg = msg.ToUpper
            End Select
            ToolTip1.SetToolTip(sender, msg)
        End If
    End Sub
#End Region

#Region "Copy 1 Program to 1 Blank Program"
#Region "Label as Buttons to move"

    ''' <summary>
    ''' Despite its name, this handles MouseMove. While a handle is held, the pointer is turned into
    ''' the container's coordinates by adding the label's position. A Cross cursor shows only over
    ''' the vertical band of a different LabelCP label inside the LabelX/LabelY bounds.
    ''' </summary>
    Private Sub Label_M_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles LabelCP1.MouseMove, LabelCP2.MouseMove, LabelCP3.MouseMove, LabelCP4.MouseMove, _
                LabelCP5.MouseMove, LabelCP6.MouseMove, LabelCP7.MouseMove, LabelCP8.MouseMove, LabelCP9.MouseMove, _
                LabelCP10.MouseMove, LabelCP11.MouseMove, LabelCP12.MouseMove, LabelCP13.MouseMove, LabelCP14.MouseMove

        If Pressed = True Then
            Dim TP As Object = e.X + sender.left
            Dim LT As Object = e.Y + sender.top
            If TP < LabelX_min OrElse TP > LabelX_max Then
                Me.Cursor = Cursors.No
            ElseIf LT < LabelY_min OrElse LT > LabelY_max Then
                Me.Cursor = Cursors.No
            Else
                Dim Controllo As Object, Partenza, Arrivo As Object
                For Each Controllo In TP3.Controls
                    If Controllo.Name.Contains("LabelCP") Then
                        Partenza = Controllo.Top
                        Arrivo = Partenza + Controllo.Height
                        If LT >= Partenza AndAlso LT <= Arrivo AndAlso LabelSource.Name <> Controllo.Name Then
                            Me.Cursor = Cursors.Cross
                            Return
                        End If
                    End If
                Next
                Me.Cursor = Cursors.No
            End If
        End If
    End Sub

    ''' <summary>
    ''' The pressed handle becomes the copy source and is highlighted yellow until MouseUp restores
    ''' it.
    ''' </summary>
    Private Sub Label_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles LabelCP1.MouseDown, LabelCP2.MouseDown, LabelCP3.MouseDown, LabelCP4.MouseDown, _
                LabelCP5.MouseDown, LabelCP6.MouseDown, LabelCP7.MouseDown, LabelCP8.MouseDown, LabelCP9.MouseDown, _
                LabelCP10.MouseDown, LabelCP11.MouseDown, LabelCP12.MouseDown, LabelCP13.MouseDown, LabelCP14.MouseDown

        Pressed = True

        LabelSource = sender
        sender.backcolor = Color.Yellow
        Me.Cursor = Cursors.No

    End Sub

    ''' <summary>
    ''' Every path ends by restoring the source to light grey and clearing LabelSource, so the next
    ''' press starts clean.
    ''' </summary>
    Private Sub Label_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles LabelCP1.MouseUp, LabelCP2.MouseUp, LabelCP3.MouseUp, LabelCP4.MouseUp, _
                LabelCP5.MouseUp, LabelCP6.MouseUp, LabelCP7.MouseUp, LabelCP8.MouseUp, LabelCP9.MouseUp, _
                LabelCP10.MouseUp, LabelCP11.MouseUp, LabelCP12.MouseUp, LabelCP13.MouseUp, LabelCP14.MouseUp

        Pressed = False
        Me.Cursor = Cursors.Default
        Dim TP As Object = e.X + sender.left
        Dim LT As Object = e.Y + sender.top

        If TP < LabelX_min OrElse TP > LabelX_max Then
            LabelSource.BackColor = Color.LightGray
            LabelSource = Nothing
            Exit Sub
        ElseIf LT < LabelY_min OrElse LT > LabelY_max Then
            LabelSource.BackColor = Color.LightGray
            LabelSource = Nothing
            Exit Sub
        End If

        Dim Controllo As Object, Partenza, Arrivo As Object

        For Each Controllo In TP3.Controls
            If Controllo.Name.Contains("LabelCP") Then
                Partenza = Controllo.Top
                Arrivo = Partenza + Controllo.Height
                ' The drop target is chosen only by the vertical position; dropping a handle back
                ' on itself copies nothing.
                If LT >= Partenza AndAlso LT <= Arrivo Then
                    If LabelSource.Name <> Controllo.Name Then
                        LabelDestination = Controllo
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
#End Region

    ''' <summary>
    ''' Requires LabelSource and LabelDestination to be set. The strip numbers come from the handle
    ''' names, so "LabelCP12" selects strip "P12".
    ''' </summary>
    Private Sub CopyProgram()
        Dim Pannello, Pannello1 As Object
        Dim Stringa As String
        Dim NumeroDisco, NumeroDisco1 As Byte
        Dim Disco1 As New Panel
        Dim Disco As New Panel
        Dim Pannello2 As Panel
        Dim Label1 As Label
        Dim PannelloL As Panel
        Dim LabelL As Label
        Dim IndiceStringa As Integer

        NumeroDisco1 = CByte(LabelSource.Name.Substring(7))
        NumeroDisco = CByte(LabelDestination.Name.Substring(7))

        For Each Pannello In Panel2.Controls
            ' Only panels with names of up to three characters are parsed, so slot panels such as
            ' "P03_07" are never mistaken for strips. If no strip matches, the empty placeholder
            ' panel is used.
            If TypeOf (Pannello) Is Panel AndAlso Pannello.Name.Length <= 3 AndAlso NumeroDisco1 = CByte(Pannello.Name.Substring(1)) Then
                Disco1 = Pannello
                Exit For
            End If
        Next

        For Each Pannello1 In Panel2.Controls
            If TypeOf (Pannello1) Is Panel AndAlso Pannello1.Name.Length <= 3 AndAlso NumeroDisco = CByte(Pannello1.Name.Substring(1)) Then
                Disco = Pannello1
                Exit For
            End If
        Next

        Stringa = Nothing

        ' The pattern is one character per label, with '1' for red and anything else as '0', taken
        ' in slot order and then label order. A 48-slot strip gives 96 characters.
        For Each Pannello2 In Disco1.Controls
            For Each Label1 In Pannello2.Controls
                If Label1.BackColor = Color.Red Then
                    Stringa &= "1"
                Else
                    Stringa &= "0"
                End If
            Next
        Next

        IndiceStringa = 0
        ' The pattern is written back in the same traversal order, which relies on both strips
        ' having been built by DrawPanels with identical slot and label order.
        For Each PannelloL In Disco.Controls
            For Each LabelL In PannelloL.Controls
                If Stringa(IndiceStringa) = "0" Then
                    LabelL.BackColor = Color.Transparent
                Else
                    LabelL.BackColor = Color.Red
                End If
                IndiceStringa += 1
            Next
        Next
    End Sub

#End Region

#Region "Designer"
#End Region

#Region "Designer"
#End Region

#Region "Designer"
#End Region

#Region "Designer"
#End Region

End Class
