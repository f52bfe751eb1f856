' Provides shared helpers for WinForms screens and for a byte-level data exchange. The screen
' helpers close or enable every open form except a semicolon-separated keep list, center controls,
' and flash colours or borders. Each flash routine applies a change, waits through Wait, then
' undoes it. Wait pumps messages while it runs, so other event handlers can run in the middle of a
' flash. The byte helpers append strings and little-endian numbers to the shared DatiTX list, and
' decode two's-complement bytes into integers, tenths, temperature text and firmware version text.
Partial Module Functions


    ''' <summary>
    ''' Shows LabelH whenever DTP could not be given a date from Value, so the label marks that the
    ''' picker value is not meaningful.
    ''' </summary>
    Public Sub SetDTP(ByRef DTP As DateTimePicker, ByVal Value As String, ByRef LabelH As Label)
        ' "00/00" means no date, and DTP keeps its previous value.
        If Value = "00/00" Then
            LabelH.Visible = True
            Exit Sub
        End If
        Try
            DTP.Value = CDate(Value)
            LabelH.Visible = False
        Catch
            Try
                ' Retries with the two leading and two trailing characters swapped around the
                ' separator at index 2, so "12/05" becomes "05/12" when the current culture reads
                ' the other order; input shorter than five characters throws here and lands in the
                ' inner Catch.
                DTP.Value = CDate(Value.Substring(3, 2) & Value(2) & Value.Substring(0, 2))
                LabelH.Visible = False
            Catch
                LabelH.Visible = True
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' FNTC lists the names of forms to keep open, separated by ";"; a trailing ";" adds no empty
    ''' name, but ";;" adds one.
    ''' </summary>
    Public Sub CloseAllForms(Optional ByVal FNTC As String = Nothing)
        Dim FRM As Form
        Dim LWA As New Collection
        Dim FNTC_arr As New ArrayList
        If FNTC <> "" Then
            Dim TS As String = ""
            For i As Byte = 0 To FNTC.Length - 1
                If FNTC(i) = ";" Then
                    FNTC_arr.Add(TS)
                    TS = ""
                Else
                    TS += FNTC(i)
                    ' The last segment has no ";" after it, so it is added when the final
                    ' character is reached.
                    If i = FNTC.Length - 1 Then FNTC_arr.Add(TS)
                End If
            Next
        End If

        Dim found As Boolean
        ' Forms are gathered first and closed afterwards, because closing a form removes it from
        ' OpenForms while it is being enumerated.
        For Each FmTemp As Form In My.Application.OpenForms
            found = False
            For o As Byte = 1 To FNTC_arr.Count
                If FNTC_arr(o - 1) = FmTemp.Name Then
                    found = True
                    Exit For
                End If
            Next
            If found = False Then LWA.Add(FmTemp)
        Next

        For Each FRM In LWA
            ' FrmSerialView stays open even when it is not in the keep list.
            If FRM.Name <> "FrmSerialView" Then FRM.Close()
        Next

    End Sub

    ''' <summary>
    ''' Uses the same keep-list parsing as CloseAllForms, then sets Enabled to P on every other open
    ''' form; P False disables them, and the default re-enables them.
    ''' </summary>
    Public Sub EnabledAllForms(Optional ByVal FNTC As String = Nothing, Optional ByVal P As Boolean = True)
        Dim FRM As Form
        Dim LWA As New Collection

        Dim FNTC_arr As New ArrayList
        If FNTC <> "" Then
            Dim TS As String = ""
            For i As Byte = 0 To FNTC.Length - 1
                If FNTC(i) = ";" Then
                    FNTC_arr.Add(TS)
                    TS = ""
                Else
                    TS += FNTC(i)
                    If i = FNTC.Length - 1 Then FNTC_arr.Add(TS)
                End If
            Next
        End If

        Dim found As Boolean
        For Each FmTemp As Form In My.Application.OpenForms
            found = False
            For o As Byte = 1 To FNTC_arr.Count
                If FNTC_arr(o - 1) = FmTemp.Name Then
                    found = True
                    Exit For
                End If
            Next
            If found = False Then LWA.Add(FmTemp)
        Next

        For Each FRM In LWA
            FRM.Enabled = P
        Next
    End Sub

    ''' <summary>
    ''' Busy-waits while calling DoEvents, so the UI stays responsive; clicks and timers can run
    ''' re-entrantly before this returns.
    ''' </summary>
    Public Sub Wait(ByVal TimeSec As Double)

        Dim startTime As Stopwatch = Stopwatch.StartNew()

        Do
            System.Threading.Thread.Sleep(1)
            System.Windows.Forms.Application.DoEvents()
        Loop Until startTime.ElapsedMilliseconds > (TimeSec * 1000)

    End Sub

    ''' <summary>
    ''' Uses integer division, e.g. parent 300 wide and control 101 wide gives Left 99.
    ''' </summary>
    Public Sub CentraCtrl(ByVal Ctrl As Control)
        Try
            Ctrl.Left = (Ctrl.Parent.Width - Ctrl.Width) \ 2
            Ctrl.Top = (Ctrl.Parent.Height - Ctrl.Height) \ 2
        Catch
            Ctrl.Left = (My.Computer.Screen.WorkingArea.Size.Width - Ctrl.Width) \ 2
            Ctrl.Top = (My.Computer.Screen.WorkingArea.Size.Height - Ctrl.Height) \ 2
        End Try
    End Sub

    Public Sub CentraCtrl_X(ByVal Ctrl As Control)
        Try
            Ctrl.Left = (Ctrl.Parent.Width - Ctrl.Width) \ 2
        Catch
            Ctrl.Left = (My.Computer.Screen.WorkingArea.Size.Width - Ctrl.Width) \ 2
        End Try
    End Sub

    Public Sub CentraCtrl_Y(ByVal Ctrl As Control)
        Try
            Ctrl.Top = (Ctrl.Parent.Height - Ctrl.Height) \ 2
        Catch
            Ctrl.Top = (My.Computer.Screen.WorkingArea.Size.Height - Ctrl.Height) \ 2
        End Try
    End Sub

    Public Function IsOpen(ByVal FormName As String) As Boolean
        Dim FoundForm As Boolean = False
        For Each FmTemp As Form In My.Application.OpenForms
            If FmTemp.Name = FormName Then
                FoundForm = True
                Exit For
            End If
        Next
        Return FoundForm
    End Function

    ''' <summary>
    ''' CtrlName is matched against the control's type name, e.g. "Button", not against its Name;
    ''' Container itself is never changed, only its descendants at any depth.
    ''' </summary>
    Public Sub EnableControl(ByVal CtrlName As String, ByVal Container As Control, Optional ByVal Value As Boolean = True)
        If Container.HasChildren Then
            For Each Ctrl As Control In Container.Controls
                ' Recurses first, so nested containers are handled before this level's direct
                ' children.
                EnableControl(CtrlName, Ctrl, Value)
            Next
        End If
        For Each Ctrl As Control In Container.Controls
            If Ctrl.GetType.Name = CtrlName Then
                Ctrl.Enabled = Value
            End If
        Next
    End Sub

    Public Sub LoadString(ByVal S As String, Optional ByVal NumByte As Byte = 0)
        ' carica una stringa nel DatiTX allineandola a sinistra, eventualmente riempie con zeri a destra
        Dim i As Byte
        Dim ToWrite As Byte
        Try
            ' A Nothing S throws here, which leaves ToWrite at 0, so only zero padding is written.
            ToWrite = Math.Min(S.Length, CInt(NumByte))
        Catch
            ToWrite = 0
        End Try
        If ToWrite > NumByte Then ToWrite = NumByte
        ' Always appends exactly NumByte bytes to DatiTX; e.g. S="AB" and NumByte=5 gives
        ' 65,66,0,0,0, and longer strings are cut to NumByte.
        For i = 1 To ToWrite
            DatiTX.Add(Asc(S(i - 1)))
        Next
        If NumByte > ToWrite Then
            ' After the first loop i equals ToWrite+1, so padding continues from there up to
            ' NumByte.
            For i = i To NumByte
                DatiTX.Add(0)
            Next
        End If
    End Sub

    Public Function VettByte_to_String(ByVal VB() As Byte, Optional ByVal Start As Short = 0, Optional ByVal Len As Short = 0) As String
        ' Se Start è 0 fa la conversione dall'inizio, se Len è 0 fa la conversione fino alla fine del vettore
        Dim S As String = ""
        ' Len 0 means everything from Start to the end of VB.
        If Len = 0 Then Len = VB.Length - Start

        If Len = 7 AndAlso VB(Start) = AscW("M") Then ' tipo M9=VERS. 7.1,  M06=VERS. 7.0 E M07=VERS. 7.2
            ' This seven-byte form is returned raw, including bytes below 32 and trailing spaces.
            If VB(Start + 1) = 6 OrElse VB(Start + 1) = 7 OrElse VB(Start + 1) = 9 Then
                For i As Short = Start To Start + Len - 1
                    S &= Chr(VB(i))
                Next
                Return (S)
            End If
        End If

        For i As Short = Start To Start + Len - 1
            ' Any control byte ends the text, e.g. 65,66,32,0,67 gives "AB" after trimming.
            If VB(i) < 32 Then Exit For
            S &= Chr(VB(i))
        Next
        Return (S.TrimEnd)
    End Function

    ''' <summary>
    ''' Appends the low L bytes of N to DatiTX, least significant first; L is expected in 1 to 4,
    ''' because Buf holds four bytes.
    ''' </summary>
    Public Sub LoadNumeric(ByVal N As Long, Optional ByVal L As Byte = 1)

        If N < 0 Then
            ' Negative values become their L-byte two's-complement pattern: N=-2 with L=2 gives
            ' hex FFFFFFFFFFFFFFFE, cut to "FFFE", reparsed as 65534, and written as FE, FF.
            Dim TS As String = Hex(N)
            If TS.Length > L * 2 Then
                TS = TS.Remove(0, TS.Length - L * 2)
            End If
            N = CLng("&H" & TS)
        End If

        Dim Buf() As Byte
        ReDim Buf(3)
        ' Integer division binds tighter than Mod, so each line takes (N \ 256^k) Mod 256.
        Buf(3) = N \ (256 * 256 * 256)
        Buf(2) = N \ (256 * 256) Mod 256
        Buf(1) = N \ 256 Mod 256
        Buf(0) = N Mod 256

        For i As Integer = 1 To L
            DatiTX.Add(Buf(i - 1))
        Next

    End Sub

    Public Function ConvTemp(ByVal B1 As Byte, ByVal B2 As Byte, Optional ByVal Err As Integer = 65535) As String
        Dim S As String = ""
        ' The default Err 65535 means both bytes are 255, which gives an empty string.
        If (B1 + B2 * 256) <> Err Then
            Dim I1 As Byte
            Dim I2 As Byte
            ' B1 is a binary fraction scaled to tenths, e.g. B1=128 gives 5.
            I1 = Int(B1 / 256 * 10) ' decimali
            I2 = B2 And &H7F ' prima parte
            ' For a negative B2 both parts are complemented; e.g. B2=&HFE, B1=0 gives I2 1 and I1
            ' 9, so "-1,9", with a literal comma.
            If (B2 And &H80) Then ' Se è neg.
                I1 = 9 - I1
                I2 = (B2 Xor 255 And &HFF)
                S = "-"
            End If
            S += I2 & "," & I1
        End If
        Return S
    End Function


    Public Function Complemento2_1Byte_Int(ByVal B1 As Byte) As Integer
        Dim I1 As Integer
        I1 = B1

        If (I1 And &H80) Then ' Se è neg.
            ' And binds tighter than Xor, so this is I1 Xor 255 plus one: 255 gives -1 and 128
            ' gives -128.
            Return (-((I1 Xor 255 And &HFF) + 1))
        End If
        Return I1
    End Function

    ''' <summary>
    ''' B1 is the low byte; the result is tenths with one decimal in the current culture, and the
    ''' Err value gives an empty string.
    ''' </summary>
    Public Function Complemento2_2Byte_Dec(ByVal B1 As Byte, ByVal B2 As Byte, Optional ByVal Err As Integer = 32767) As String
        Dim S As String = ""
        Dim I1 As Decimal
        I1 = B1 + B2 * 256
        If I1 = Err Then

        Else
            If (I1 And &H8000) Then ' Se è neg.
                ' e.g. B1=&HF6, B2=&HFF gives 65526, magnitude 10, so "-1.0".
                I1 = (I1 Xor 65535) + 1
                S = "-"
            End If
            S += Format(I1 / 10, "0.0")
        End If
        Return S
    End Function

    Public Function Complemento2_2Byte_Dec_NoErr(ByVal B1 As Byte, ByVal B2 As Byte) As Decimal
        ' Stessa funzione ma senza controllo se è errore
        Dim I1 As Decimal
        I1 = B1 + B2 * 256
        If (I1 And &H8000) Then ' Se è neg.
            ' &HFFFF gives -0.1; 32767 is decoded as 3276.7, because no error value is checked
            ' here.
            Return CDec(-(((I1 Xor 65535) + 1) / 10))
        End If
        Return CDec(I1 / 10)
    End Function

    Public Function Complemento2_2Byte_Dec_AD(ByVal B1 As Byte, ByVal B2 As Byte) As String
        Dim S As String = ""
        Dim I1 As Decimal
        I1 = B1 + B2 * 256
        ' The sentinel codes are tested before the sign, so they never show up as numbers.
        Select Case I1
            Case 32767
                Return ("Err.")
            Case 32766
                Return ("CLOSED")
            Case 32765
                Return ("OPEN")
        End Select
        If (I1 And &H8000) Then ' Se è neg.
            I1 = (I1 Xor 65535) + 1
            S = "-"
        End If
        ' Uses default Decimal text with no fixed decimal count, unlike Complemento2_2Byte_Dec.
        S &= I1 / 10
        Return S
    End Function


    Public Function Complemento2_2Byte_Int(ByVal B1 As Byte, ByVal B2 As Byte) As Integer
        Dim I1 As Integer
        I1 = B1 + B2 * 256

        If (I1 And &H8000) Then ' Se è neg.
            ' e.g. &H8000 gives magnitude 32768, so -32768.
            I1 = (I1 Xor 65535) + 1
            Return (-I1)
        End If
        Return I1
    End Function

    Public Function Complemento2_1Byte_Dec(ByVal B1 As Byte) As Decimal
        Dim I1 As Short
        I1 = B1
        If (I1 And &H80) Then ' Se è neg.
            ' e.g. &HF6 gives -10, which returns -1.
            I1 = -((I1 Xor 255 And &HFF) + 1)
        End If
        Return (I1 / 10)
    End Function

    Public Function Inv_Complemento2_1Byte_Dec(ByVal D1 As Decimal) As Byte
        ' Conversione Decimal ad 1 Byte in Complemento a 2 
        Dim I1 As Int16
        ' D1 must lie between -12.8 and 25.5 so the result fits a byte; -1.0 becomes -10, then
        ' 246.
        I1 = CShort(D1 * 10)
        If I1 < 0 Then I1 += 256
        Return (I1)
    End Function

    Public Function Inv_Complemento2_1Byte_Int(ByVal B As Short) As Byte
        Dim I1 As Short = B
        ' B must lie between -128 and 255; -1 gives 255.
        If B < 0 Then I1 += 256
        Return (I1)
    End Function

    Public Sub FlashCell(ByVal Cell As DataGridViewCell, Optional ByVal Col As String = "Lime", Optional ByVal time As Decimal = 0.2)
        Dim ColOld As Color
        ColOld = Cell.Style.BackColor
        Cell.Style.BackColor = Color.FromName(Col)
        ' A time of 0 leaves the new colour in place, because there is no restore step.
        If time = 0 Then Exit Sub
        Wait(time)
        Cell.Style.BackColor = ColOld
    End Sub
    Public Sub FlashControl(ByVal Ctrl As Control, Optional ByVal Col As String = "Lime", Optional ByVal time As Decimal = 0.5)
        Dim ColOld As Color
        ColOld = Ctrl.BackColor
        Ctrl.BackColor = Color.FromName(Col)
        If time = 0 Then Exit Sub
        Wait(time)
        Ctrl.BackColor = ColOld
    End Sub
    Public Sub FlashControls(ByVal Ctrls As Collection, Optional ByVal Col As String = "Lime", Optional ByVal time As Decimal = 0.5)
        Dim ColsOld As New ArrayList

        For Each CtrO As Object In Ctrls
            ' Access to backcolor is late-bound, so any object in Ctrls with that property works.
            ColsOld.Add(CtrO.backcolor)
        Next

        For Each CtrO As Object In Ctrls
            CtrO.backcolor = Color.FromName(Col)
        Next
        If time = 0 Then Exit Sub
        Wait(time)
        For o As Integer = 1 To Ctrls.Count
            ' Collection is 1-based while ColsOld is 0-based, hence o-1.
            Ctrls(o).backcolor = ColsOld(o - 1)
        Next
    End Sub

    Public Sub FlashBorderInt(ByVal Ctrl As Control, Optional ByVal Col As String = "Lime", Optional ByVal spessore As Byte = 5, Optional ByVal time As Decimal = 0.5)
        ' Four strips are drawn along the control's inner edges; with time 0 they stay as children
        ' of Ctrl.
        Dim PanT, PanB, PanL, PanR As New Label
        PanT.Visible = False
        PanB.Visible = False
        PanL.Visible = False
        PanR.Visible = False

        Ctrl.Controls.Add(PanT)
        Ctrl.Controls.Add(PanB)
        Ctrl.Controls.Add(PanL)
        Ctrl.Controls.Add(PanR)

        Dim HH As Integer = Ctrl.Height
        Dim WW As Integer = Ctrl.Width
        ' The height and width of a Form include its title bar and borders, so they are reduced to
        ' keep the strips inside the client area.
        If TypeOf Ctrl Is Form Then
            HH -= 32
            WW -= 6
        End If

        PanT.Top = 0
        PanT.Left = 0
        PanT.Height = spessore
        PanT.Width = WW

        PanB.Top = HH - spessore
        PanB.Left = 0
        PanB.Height = spessore
        PanB.Width = WW

        PanL.Top = 0
        PanL.Left = 0
        PanL.Height = HH
        PanL.Width = spessore

        PanR.Top = 0
        PanR.Left = WW - spessore
        PanR.Height = HH
        PanR.Width = spessore

        PanT.BackColor = Color.FromName(Col)
        PanB.BackColor = Color.FromName(Col)
        PanL.BackColor = Color.FromName(Col)
        PanR.BackColor = Color.FromName(Col)
        PanT.Visible = True
        PanB.Visible = True
        PanL.Visible = True
        PanR.Visible = True
        If time = 0 Then Exit Sub
        Wait(time)
        PanT.Dispose()
        PanB.Dispose()
        PanL.Dispose()
        PanR.Dispose()

    End Sub

    Public Sub FlashBorder(ByVal Ctrl As Control, Optional ByVal Col As String = "Lime", Optional ByVal spessore As Byte = 5, Optional ByVal time As Decimal = 0.5)
        Dim Pan As New Panel
        Pan.Left = Ctrl.Left - spessore
        Pan.Top = Ctrl.Top - spessore
        Pan.Height = Ctrl.Height + (spessore * 2)
        Pan.Width = Ctrl.Width + (spessore * 2)
        Pan.BackColor = Color.FromName(Col)

        ' Each Anchor assignment replaces the previous one, so the panel ends anchored to Top
        ' only.
        Pan.Anchor = AnchorStyles.Bottom
        Pan.Anchor = AnchorStyles.Left
        Pan.Anchor = AnchorStyles.Right
        Pan.Anchor = AnchorStyles.Top
        ' Added to Ctrl's parent, enlarged by spessore on each side; a newly added control sits
        ' behind existing siblings, so only the margin shows as a frame.
        Ctrl.Parent.Controls.Add(Pan)
        If time = 0 Then Exit Sub
        Wait(time)
        Pan.Dispose()

    End Sub
    Public Sub FlashBorders(ByVal Ctrls As Collection, Optional ByVal Col As String = "Lime", Optional ByVal spessore As Byte = 5, Optional ByVal time As Decimal = 0.2)
        Dim PanL As New Collection

        For o As Integer = 1 To Ctrls.Count
            Dim Pan As New Panel
            PanL.Add(Pan)
        Next

        ' PanL(o) pairs with Ctrls(o), and both are 1-based; every control needs a Parent.
        For o As Integer = 1 To Ctrls.Count
            PanL(o).Left = Ctrls(o).Left - spessore
            PanL(o).Top = Ctrls(o).Top - spessore
            PanL(o).Height = Ctrls(o).Height + (spessore * 2)
            PanL(o).Width = Ctrls(o).Width + (spessore * 2)
            PanL(o).BackColor = Color.FromName(Col)
            PanL(o).Anchor = AnchorStyles.Bottom
            PanL(o).Anchor = AnchorStyles.Left
            PanL(o).Anchor = AnchorStyles.Right
            PanL(o).Anchor = AnchorStyles.Top
            Ctrls(o).Parent.Controls.Add(PanL(o))
        Next
        If time = 0 Then Exit Sub
        Wait(time)
        For Each PanC As Object In PanL
            PanC.Dispose()
        Next

    End Sub

    ''' <summary>
    ''' L becomes a hidden frame 2 pixels larger than B on each side; it uses B's coordinates, so it
    ''' assumes L shares B's parent.
    ''' </summary>
    Public Sub SetLabelUnderButton(ByRef L As Label, ByVal B As Button)
        L.Visible = False
        L.Top = B.Top - 2
        L.Left = B.Left - 2
        L.Height = B.Height + 4
        L.Width = B.Width + 4
        L.BackColor = Color.Gainsboro
    End Sub

    Public Function FW_to_string(ByVal B1 As Byte, ByVal B2 As Byte) As String
        If B1 = 255 AndAlso B2 = 255 Then Return ("---")
        ' B1 = Major.minor  --  B2 = Release
        Dim S As String
        ' The high nibble is the major part and the low nibble the minor part; e.g. B1=&H21 with
        ' B2=3 gives "2.1.3", and with B2=0 gives "2.1".
        Dim Major As String = B1 \ 16
        Dim minor As String = B1 Mod 16
        S = B2
        Dim F As String = Major & "." & minor
        If B2 > 0 Then F &= "." & S
        Return F
    End Function

End Module
