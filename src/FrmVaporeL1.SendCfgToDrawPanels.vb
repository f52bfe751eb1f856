' Copies the configuration held in Cfg either into row 0 of DS_RowV and the database, or onto the
' form's controls. It also builds and drives a clickable grid in which each strip of PanelPO is
' split into 48 columns, each with an upper and a lower label. A column's level (0, 1 or 2) is
' simply how many of its two labels are non-transparent, and the lower label is coloured first.
' DrawPanels must run before SendCfgTo("FORM") or any mouse handler, because SendCfgTo, L_Click
' and L_MouseMove read the panel and label names it assigns by character position. A click cycles
' a column's level, and MouseDown, MouseMove and MouseUp share OnDrag and LevelDrag so that
' dragging copies the pressed column's level onto other columns of the same strip.
Imports System.Math
Imports System.Convert
Imports System.IO.Ports

Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the arguments of the latest mouse move during a drag; L_MouseMove reads the pointer
    ''' position from it, relative to the pressed label.
    ''' </summary>
    Dim MousePointerPosition As MouseEventArgs
    ''' <summary>
    ''' True between MouseDown and MouseUp on a grid label; while it is set L_MouseMove paints
    ''' columns, otherwise it only updates the tooltip.
    ''' </summary>
    Dim OnDrag As Boolean
    ''' <summary>
    ''' Level (0 to 2) of the column where the drag started, taken from GetLevel and copied onto
    ''' each column the pointer reaches.
    ''' </summary>
    Dim LevelDrag As Byte
    ''' <summary>
    ''' These four bounds are set in DrawPanels from LabelCP1's horizontal extent and the vertical
    ''' span from the top of LabelCP1 to the bottom of LabelCP7.
    ''' </summary>
    Dim LabelX_min As Integer
    Dim LabelX_max As Integer
    Dim LabelY_min As Integer
    Dim LabelY_max As Integer
    ''' <summary>
    ''' 84 bytes unpacked from 168 hex digits of parameter (2, 29); at four 2-bit levels per byte
    ''' they give 336 levels, or 7 rows of 48 columns.
    ''' </summary>
    Dim ProgrammaOrario(83) As Byte
    ''' <summary>
    ''' One tooltip shared by all grid labels; L_MouseMove sets its text for the hovered label when
    ''' no drag is active.
    ''' </summary>
    Private ToolTipPO As New ToolTip

    ''' <summary>
    ''' Destination "DB" writes Cfg into row 0 of DS_RowV and saves it, "FORM" shows Cfg on the
    ''' form, and any other value does nothing.
    ''' </summary>
    Public Sub SendCfgTo(ByVal Destination As String)
        Dim I, J, K As Integer
        Dim T As String
        Dim Len As Integer
        Dim ISR As Integer
        Dim Value As String, L1 As String = "", L0 As String = "", M1 As String = "", M0 As String = "", Y1 As String = "", Y0 As String = ""
        Dim ProgrammaOrarioSet(,) As Byte
        Dim L2 As Byte = 0
        Dim L3 As Byte = 0
        Dim V As Object
        Dim Blocco As Byte
        Dim Colonna As Byte
        Dim Panel As Panel
        Dim Label1 As Label
        Dim Label2 As Label
        Dim Label3 As Label
        Select Case Destination
            Case "DB"
                DS_RowV(0).IndSlave1 = Cfg.IndSlave1
                DS_RowV(0).IndSlave2 = Cfg.IndSlave2
                DS_RowV(0).Matricola = Cfg.Matricola
                DS_RowV(0).ContatoreConfig = Cfg.ContatoreConfig
                DS_RowV(0).RevFW = Cfg.RevFW
                DS_RowV(0).Locazione = Cfg.Locazione
                For I = 1 To MaxB
                    T = ""
                    For J = 1 To MaxP
                        T = T & Cfg.MatPar(I, J).Value & ";"
                    Next
                    ' Trailing separators are trimmed back to the last non-empty value, so values
                    ' "5", "", "7", "", "" give "5;;7;;;" and then "5;;7". Empty values in the
                    ' middle keep their places, and a block with no values at all becomes "".
                    Len = T.Length
                    For K = Len To 1 Step -1
                        If T(K - 1) = ";" Then
                            T = T.Remove(K - 1, 1)
                        Else
                            Exit For
                        End If
                    Next
                    DS_RowV(0)("P" & Format(I, "00")) = T
                Next
                ' The row is saved, the table is reloaded through FillOrd, and the slave table is
                ' updated with 8, in that order; an exception at any step skips the rest and calls
                ' Functions.ErrorDB.
                Try
                    Form1.TabVaporeTableAdapter.Update(DS_RowV)
                    Form1.TabVaporeTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVapore)
                    Functions.UpdateTabSlave(DS_RowV(0), 8)
                Catch
                    Functions.ErrorDB("")
                End Try
            Case "FORM"
                L_IB1.Text = CStr(Cfg.IndSlave1)
                L_IB2.Text = CStr(Cfg.IndSlave2)
                L_MB.Text = Cfg.Matricola
                L_FWB.Text = Cfg.RevFW
                TB_LOC.Text = Cfg.Locazione
                ' A parameter bound to a numeric control (NUDT) has its value pushed through
                ' SetValue; a value that CDec cannot convert is skipped silently and the control
                ' keeps its old value.
                For I = 1 To MaxB
                    For J = 1 To MaxP
                        If Cfg.MatPar(I, J).NUDT IsNot Nothing Then
                            Try
                                Cfg.MatPar(I, J).NUDT.SetValue(CDec(Cfg.MatPar(I, J).Value))
                            Catch

                            End Try
                        Else
                            ' Parameter (1, 9) holds text as hex, one character per pair of hex
                            ' digits, so "4142" gives "AB"; an odd-length value throws on the last
                            ' pair, and the text decoded up to that point is shown.
                            If I = 1 AndAlso J = 9 Then
                                Value = ""
                                Try
                                    If Cfg.MatPar(I, J).Value IsNot Nothing Then
                                        For ISR = 1 To Cfg.MatPar(I, J).Value.Length Step 2
                                            Value = Value & Chr(Val("&H" & Cfg.MatPar(I, J).Value.Substring(ISR - 1, 2)))
                                        Next
                                    End If
                                Catch
                                End Try
                                Label_BoilerSN.Text = Value
                            ElseIf I = 1 AndAlso J = 10 Then
                                ' Parameter (1, 10) holds six hex-encoded characters shown as a
                                ' date: characters 5–6 come first, then 3–4, and 1–2 follow "20"
                                ' as the year. A value shorter than 12 hex digits throws before
                                ' Value is built, so the label is cleared.
                                Value = ""
                                Try
                                    If Cfg.MatPar(I, J).Value IsNot Nothing Then
                                        L0 = Chr(Val("&H" & Cfg.MatPar(I, J).Value.Substring(0, 2)))
                                        L1 = Chr(Val("&H" & Cfg.MatPar(I, J).Value.Substring(2, 2)))
                                        M0 = Chr(Val("&H" & Cfg.MatPar(I, J).Value.Substring(4, 2)))
                                        M1 = Chr(Val("&H" & Cfg.MatPar(I, J).Value.Substring(6, 2)))
                                        Y0 = Chr(Val("&H" & Cfg.MatPar(I, J).Value.Substring(8, 2)))
                                        Y1 = Chr(Val("&H" & Cfg.MatPar(I, J).Value.Substring(10, 2)))
                                        Value = Y0 & Y1 & "/" & M0 & M1 & "/20" & L0 & L1
                                    End If
                                Catch
                                End Try
                                Label_Commissioning.Text = Value
                            ElseIf I = 2 AndAlso J = 29 Then
                                Try
                                    For K = 0 To 83   'recupera il Programma Orario
                                        ProgrammaOrario(K) = Val("&H" & Cfg.MatPar(I, J).Value.Substring(K * 2, 2))
                                    Next
                                    ReDim ProgrammaOrarioSet(6, 47)
                                    ' Each byte yields four levels from its 2-bit fields, lowest
                                    ' bits first, so 0x09 (00 00 10 01) gives 1, 2, 0, 0 in
                                    ' consecutive columns; after 12 bytes the column index reaches
                                    ' 48 and moves on to the next row.
                                    For K = 0 To 83  'inserisce i LEVEL per ogni Riscaldamento o Acqua calda
                                        ProgrammaOrarioSet(L2, L3) = ProgrammaOrario(K) And 3
                                        L3 += 1
                                        ProgrammaOrarioSet(L2, L3) = ProgrammaOrario(K) \ 4 And 3
                                        L3 += 1
                                        ProgrammaOrarioSet(L2, L3) = ProgrammaOrario(K) \ 16 And 3
                                        L3 += 1
                                        ProgrammaOrarioSet(L2, L3) = ProgrammaOrario(K) \ 64 And 3
                                        L3 += 1
                                        If L3 = 48 Then
                                            L3 = 0
                                            L2 += 1
                                        End If
                                    Next
                                    ' Only strips coloured LightGreen are repainted; a strip's
                                    ' name after its first character is its 1-based row, and
                                    ' characters 4–5 of a column panel's name give its 1-based
                                    ' column.
                                    For Each V In PanelPO.Controls     'Cerca tutti i panel nella picture box per modificare LABELS
                                        If CType(V.BackColor, Color) = Color.LightGreen Then 'il pannello è uguale al pannello selezionato
                                            Blocco = V.Name.Substring(1)
                                            For Each Panel In V.Controls
                                                Colonna = Panel.Name.Substring(4, 2)
                                                ' Level 0 clears both labels, 1 colours only the
                                                ' lower one (name ending "D"), and 2 colours both; a
                                                ' level of 3 matches no case and leaves the column
                                                ' as it is. Any exception, for instance from a value
                                                ' shorter than 168 hex digits, silently abandons the
                                                ' update.
                                                Select Case ProgrammaOrarioSet(Blocco - 1, Colonna - 1)
                                                    Case 0
                                                        For Each Label1 In Panel.Controls
                                                            Label1.BackColor = Color.Transparent
                                                        Next
                                                    Case 1
                                                        For Each Label2 In Panel.Controls
                                                            If Label2.Name.Substring(7) = "U" Then
                                                                Label2.BackColor = Color.Transparent
                                                            Else
                                                                Label2.BackColor = Color.Red
                                                            End If
                                                        Next
                                                    Case 2
                                                        For Each Label3 In Panel.Controls
                                                            Label3.BackColor = Color.Red
                                                        Next
                                                End Select
                                            Next
                                        End If
                                    Next
                                Catch
                                End Try

                            End If
                        End If
                    Next
                Next
        End Select

    End Sub


    ''' <summary>
    ''' Splits each strip in PanelPO into 48 column panels, each with an upper and a lower half
    ''' label wired to the click and drag handlers, then resizes the containers and sets up
    ''' ButtonPrOrMod.
    ''' </summary>
    Private Sub DrawPanels()
        Dim Incremento As Single = 0
        Dim x As Object
        Dim I As Integer
        Dim L1 As Label
        Dim L2 As Label
        Dim P1 As Panel
        For Each x In PanelPO.Controls
            For I = 1 To 48
                P1 = New Panel
                P1.BorderStyle = BorderStyle.None
                P1.BackColor = Color.Transparent
                P1.Height = x.Height
                ' Assigning the width rounds x.Width / 48 to a whole pixel, so 48 columns rarely
                ' fill the strip exactly; Incremento is the difference. For example, 500 / 48
                ' rounds to 10, giving 480 − 500 = −20, and the strip is later resized to 480.
                P1.Width = x.Width / 48
                If I = 1 Then Incremento = P1.Width * 48 - x.Width
                P1.Left = P1.Width * (I - 1)
                P1.Top = 0
                ' Names encode position: in a strip whose name is 3 after its first character,
                ' column 5 gives panel "P03_05" and labels "L03_05_D" and "L03_05_U", and the
                ' other methods read the column from characters 4–5 and the half from character 7.
                P1.Name = "P" & Format(CByte(x.Name.Substring(1)), "00") & "_" & Format(I, "00")
                x.Controls.Add(P1)
                L1 = New Label
                L1.BorderStyle = BorderStyle.None
                L1.BackColor = Color.Transparent
                L1.Height = P1.Height / 2
                L1.Width = P1.Width
                L1.Left = 0
                L1.Top = P1.Height / 2
                L1.Name = "L" & Format(CByte(x.Name.Substring(1)), "00") & "_" & Format(I, "00") & "_D"
                ' Click and DoubleClick both go to L_Click, so the second click of a quick pair,
                ' which WinForms raises as DoubleClick, still advances the level.
                AddHandler L1.Click, AddressOf L_Click
                AddHandler L1.DoubleClick, AddressOf L_Click
                AddHandler L1.MouseDown, AddressOf L_MouseDown
                AddHandler L1.MouseUp, AddressOf L_MouseUp
                AddHandler L1.MouseMove, AddressOf L_MouseMove
                P1.Controls.Add(L1)
                L2 = New Label
                L2.BorderStyle = BorderStyle.None
                L2.BackColor = Color.Transparent
                L2.Height = P1.Height / 2
                L2.Width = P1.Width
                L2.Left = 0
                L2.Top = 0
                L2.Name = "L" & Format(CByte(x.Name.Substring(1)), "00") & "_" & Format(I, "00") & "_U"
                AddHandler L2.Click, AddressOf L_Click
                AddHandler L2.DoubleClick, AddressOf L_Click
                AddHandler L2.MouseDown, AddressOf L_MouseDown
                AddHandler L2.MouseUp, AddressOf L_MouseUp
                AddHandler L2.MouseMove, AddressOf L_MouseMove
                P1.Controls.Add(L2)
            Next
            ' Each strip is resized by its own Incremento so that its 48 columns fill it exactly.
            x.Width += Incremento
        Next
        ' PanelPO and PictureBox1 grow by the Incremento of the last strip processed.
        PanelPO.Width += Incremento
        PictureBox1.Width += Incremento
        LabelX_min = LabelCP1.Left
        LabelX_max = LabelX_min + LabelCP1.Width
        LabelY_min = LabelCP1.Top
        LabelY_max = LabelCP7.Top + LabelCP7.Height

        ' ButtonPrOrMod is moved into TP_Gen_PO, sized to surround PanelCP and PictureBox1 with a
        ' 50-pixel margin on every side, then hidden behind other controls; matching hover and
        ' press colours keep its look fixed.
        TP_Gen_PO.Controls.Add(ButtonPrOrMod)
        Dim Offset As Integer = 50
        ButtonPrOrMod.BackColor = Color.Lavender
        ButtonPrOrMod.BackColor = Color.Lavender
        ButtonPrOrMod.FlatStyle = FlatStyle.Flat
        ButtonPrOrMod.FlatAppearance.BorderColor = Color.RoyalBlue
        ButtonPrOrMod.FlatAppearance.BorderSize = 4
        ButtonPrOrMod.FlatAppearance.MouseDownBackColor = Color.Lavender
        ButtonPrOrMod.FlatAppearance.MouseOverBackColor = Color.Lavender
        ButtonPrOrMod.Location = New Point(PanelCP.Left - Offset, PictureBox1.Top - Offset)
        ButtonPrOrMod.Size = New Size(PanelCP.Width + PictureBox1.Width + Offset * 2, PanelCP.Height + PictureBox1.Height + Offset * 2)
        ButtonPrOrMod.Text = ""
        ButtonPrOrMod.Visible = False
        ButtonPrOrMod.SendToBack()
    End Sub

    ''' <summary>
    ''' Advances the clicked column's level 0 → 1 → 2 → 0, where the level is the number of
    ''' non-transparent labels in its panel: from 0 it colours the lower label, from 1 the upper
    ''' one, and from 2 it clears both.
    ''' </summary>
    Private Sub L_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Lin As New Label
        Dim LDown As New Label
        Dim West As Byte
        Dim Panel As Panel = CType(sender.parent, Panel)
        Dim labels As Label
        For Each labels In Panel.Controls
            If labels.BackColor <> Color.Transparent Then
                West += 1
            End If
            ' Only the upper label's name contains "U", since the rest of each name is "L",
            ' digits, "_" and "D".
            If labels.Name.Contains("U") Then
                Lin = labels
            Else
                LDown = labels
            End If
        Next
        Select Case West
            Case 0
                LDown.BackColor = Color.Red
            Case 1
                Lin.BackColor = Color.Red
            Case 2
                LDown.BackColor = Color.Transparent
                Lin.BackColor = Color.Transparent
        End Select
    End Sub

    ''' <summary>
    ''' Returns a column's level by counting the non-transparent labels in the panel that holds L,
    ''' giving 0, 1 or 2.
    ''' </summary>
    Private Function GetLevel(ByVal L As Object) As Byte
        Dim West As Byte
        Dim labels As Label
        For Each labels In L.parent.controls
            If labels.BackColor <> Color.Transparent Then
                West += 1
            End If
        Next
        Return West
    End Function

    ''' <summary>
    ''' Starts a drag, recording the pressed column's level so that L_MouseMove paints that level.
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
    ''' During a drag, WinForms keeps sending moves to the pressed label, so coordinates are
    ''' relative to that label and may lie outside it; they are turned into a column offset within
    ''' the same strip.
    ''' </summary>
    Private Sub L_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnDrag Then
            MousePointerPosition = e
            Dim x, y, dx, dy As Integer
            Dim Change As Integer
            Dim T As String
            Dim LabelUp As New Label
            Dim LabelDown As New Label
            dy = sender.Height
            dx = sender.Width
            x = MousePointerPosition.X
            y = MousePointerPosition.Y
            If (x > 0 AndAlso x <= dx) AndAlso (y > 0 AndAlso y <= dy) Then Exit Sub
            ' Change is the column offset: with a label width of 10, x = 25 gives 15 \ 10 = 1 plus
            ' 1, so two columns right; x = 15 gives 0 + 1; x = −5 gives −15 \ 10 = −1, because \
            ' truncates toward zero; and x = 5 gives 0.
            Change = (x - dx) \ dx
            If x - dx > 0 Then Change += 1
            Dim Column As Byte = sender.Name.Substring(4, 2)
            ' A target beyond column 48 or below 0 is ignored.
            If Column + Change > 48 Then
                Exit Sub
            ElseIf Column + Change < 0 Then
                Exit Sub
            End If
            T = sender.Name.Substring(7)
            ' These checks keep the pointer within the strip's height: the lower label sits dy
            ' below the panel top, so its valid y lies between −dy and dy, while the upper label's
            ' valid y lies between 0 and 2·dy.
            If T = "D" Then
                If y >= dy Then
                    Exit Sub
                ElseIf y <= -dy Then
                    Exit Sub
                End If
            End If
            If T = "U" Then
                If y >= 2 * dy Then
                    Exit Sub
                ElseIf y <= 0 Then
                    Exit Sub
                End If
            End If
            Dim PanelDefinitive As Byte = Column + Change
            ' Finds the target column panel among the strip's panels by its "P" name and takes its
            ' upper and lower labels.
            For Each Panel As Panel In sender.parent.parent.controls
                If Panel.Name.Contains("P" & Format(CByte(Panel.Parent.Name.Substring(1)), "00") & "_" & Format(PanelDefinitive, "00")) Then
                    For Each Label As Label In Panel.Controls
                        If Label.Name.Contains("U") Then
                            LabelUp = Label
                        Else
                            LabelDown = Label
                        End If
                    Next
                    Exit For
                End If
            Next
            ' Sets the target column to the drag level, using the same colouring as SendCfgTo: 0
            ' none, 1 the lower label only, 2 both.
            Select Case LevelDrag
                Case 0 'OFF
                    LabelDown.BackColor = Color.Transparent
                    LabelUp.BackColor = Color.Transparent
                Case 1
                    LabelDown.BackColor = Color.Red
                    LabelUp.BackColor = Color.Transparent

                Case 2
                    LabelDown.BackColor = Color.Red
                    LabelUp.BackColor = Color.Red
            End Select
        Else
            ' Outside a drag, the tooltip shows the hovered column's level: "OFF" for 0, otherwise
            ' the text from SetMenu.QWE at 268 or 269, in upper case.
            Dim Msg As String = Nothing
            Select Case GetLevel(sender)
                Case 0
                    Msg = "OFF"
                Case 1
                    Msg = SetMenu.QWE(268)
                    Msg = Msg.ToUpper
                Case 2
                    Msg = SetMenu.QWE(269)
                    Msg = Msg.ToUpper
            End Select
            ToolTipPO.SetToolTip(sender, Msg)
        End If
    End Sub

End Class
