' Switches the units shown by parameter controls: conductivity captions between µS/cm and PPM, and
' pressure parameters between the data-table entries for each pressure unit. Each parameter is
' named by a "GG.PP" key, split on the dot into the two indices of Cfg.MatPar. A parameter has
' either a numeric control (NUDT) or a list of value labels (ListLblT), plus caption labels in
' listLbl. Caption labels are matched by having a ToolTipPar tooltip equal to the key. SetBar also
' relies on the TB_ tables and on DIDT_Idx/DataIDTable for resolution, multiplier, limits and
' unit.
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parallel tables: the position of a key in TB_0 selects its alternative key in TB_1 or TB_2.
    ''' While empty, SetBar returns without changing anything.
    ''' </summary>
    Dim TB_0() As String = {}
    Dim TB_1() As String = {}
    Dim TB_2() As String = {}

    ''' <summary>
    ''' A true condition goes through SetVisEnab. A false one only disables the numeric control, or
    ''' each value label, and leaves visibility as it is.
    ''' </summary>
    Private Sub EnabPar(ByVal ParS As String, ByVal CondizioneParM As Boolean)
        Dim Splitted() As String = Split(ParS, ".")
        If Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).NUDT IsNot Nothing Then
            If CondizioneParM = True Then
                SetVisEnab(Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).NUDT)
            Else
                Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).NUDT.Enabled = False
            End If
        Else
            For Indice As Integer = 1 To Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).ListLblT.Count
                If CondizioneParM = True Then
                    SetVisEnab(Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).ListLblT(Indice - 1))
                Else
                    Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).ListLblT(Indice - 1).Enabled = False
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' A val of 1 selects PPM; any other value selects µS/cm.
    ''' </summary>
    Private Sub Set_uS_PPM(ByVal val As Byte)
        SetPPM("07.03", val)
        SetPPM("07.04", val)
        SetPPM("07.05", val)
        SetPPM("07.06", val)
        SetPPM("07.10", val)
        SetPPM("08.04", val)
        SetPPM("08.05", val)
        SetPPM("08.06", val)
        SetPPM("11.09", val)
    End Sub

    Private Sub SetPPM(ByVal ParS As String, ByVal unit As Byte)

        ' When CheckRevFw returns False for Cfg.RevFW against "0.0.26", unit is forced to 0, so
        ' captions show µS/cm whatever was requested.
        If CheckRevFw(Cfg.RevFW, "0.0.26") = False Then
            unit = 0
        End If
        Dim Splitted() As String = Split(ParS, ".")
        For Each lbl In Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).listLbl
            ' Replace leaves captions already in the target unit unchanged, so repeated calls are
            ' harmless. ToolTip1 then mirrors the new caption.
            If TypeOf lbl Is Label AndAlso ToolTipPar.GetToolTip(lbl) = ParS Then
                If unit = 1 Then
                    lbl.Text = lbl.Text.Replace("µS/cm", "PPM")
                Else
                    lbl.Text = lbl.Text.Replace("PPM", "µS/cm")
                End If
                ToolTip1.SetToolTip(lbl, lbl.Text)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Val reaches SetBar as cents: 0 keeps each key, 2 uses TB_2, and any other value uses TB_1.
    ''' </summary>
    Private Sub Set_bar_PSI(ByVal Val As Byte)
        SetBar("02.02", Val)
        SetBar("02.05", Val)
        SetBar("02.06", Val)
        SetBar("02.07", Val)
        SetBar("02.08", Val)
        SetBar("02.09", Val)
        SetBar("02.10", Val)
        SetBar("02.11", Val)
        SetBar("02.12", Val)
        SetBar("02.21", Val)
        SetBar("02.23", Val)
        SetBar("02.24", Val)
        SetBar("02.26", Val)
        SetBar("02.27", Val)
        SetBar("02.28", Val)
        SetBar("02.31", Val)
        SetBar("02.33", Val)
        SetBar("02.48", Val)
        SetBar("02.54", Val)
        SetBar("04.15", Val)
        SetBar("04.16", Val)
        SetBar("04.19", Val)
        SetBar("04.21", Val)
        SetBar("04.22", Val)
        SetBar("08.01", Val)
        SetBar("08.02", Val)
        SetBar("08.03", Val)
        SetBar("08.12", Val)
        SetBar("08.13", Val)
        SetBar("08.14", Val)
        SetBar("08.15", Val)
        SetBar("08.16", Val)
        SetBar("08.17", Val)
        SetBar("08.18", Val)
        SetBar("08.19", Val)
        SetBar("08.20", Val)
        SetBar("09.03", Val)
        SetBar("09.04", Val)
        SetBar("09.08", Val)
        SetBar("09.10", Val)
        SetBar("09.11", Val)
        SetBar("09.15", Val)
        SetBar("09.16", Val)
        SetBar("11.03", Val)
        SetBar("11.15", Val)
        SetBar("11.17", Val)
        SetBar("11.19", Val)
        SetBar("11.29", Val)
        SetBar("20.03", Val)
    End Sub

    Private Sub SetBar(ByVal ParS As String, ByVal cents As Integer)


        ' Keys absent from TB_0 are skipped even when cents is 0.
        Dim IdxPar = Array.IndexOf(TB_0, ParS)
        If IdxPar < 0 Then Exit Sub
        Dim Par As String
        Select Case cents
            Case 0
                Par = ParS
            Case 2
                Par = TB_2(IdxPar)
            Case Else
                Par = TB_1(IdxPar)
        End Select
        Dim IdxParEE = Array.IndexOf(DIDT_Idx, Par)
        ' With no data-table entry, nothing is changed.
        If IdxParEE < 0 Then Exit Sub
        Dim DataTableLoc = DataIDTable(IdxParEE)
        Dim dp = GetDecimalPlaces(DataTableLoc.Risoluzione)
        ' The multiplier is stored with a '.' decimal point and is converted to the current
        ' culture's separator so CDbl parses it. A zero multiplier becomes 1 so that 1 / mol stays
        ' finite.
        Dim mol As Double = CDbl(DataTableLoc.Moltiplicatore.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
        If mol = 0 Then mol = 1
        Dim Splitted() As String = Split(ParS, ".")
        If Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).NUDT IsNot Nothing Then
            Dim nud = Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).NUDT
            ' The value is captured as an integer at the old scale before the new scale is
            ' applied. For example, 12.5 at 1 decimal gives intVal 125. With dp 2, the increment
            ' becomes 0.01 and the value becomes 1.25. Non-empty TextOOR text replaces nud.Value
            ' as the source.
            If nud.DecimalPlaces <> dp Then
                Dim intVal As Integer
                If nud.TextOOR = "" Then
                    intVal = CInt(nud.Value * (10 ^ nud.DecimalPlaces))
                Else
                    intVal = CInt(Val(nud.TextOOR) * (10 ^ nud.DecimalPlaces))
                End If
                nud.DecimalPlaces = dp
                ' Limits are set before SetValue, so the rescaled value is applied against the new
                ' range.
                nud.Maximum = CDec(Val(DataTableLoc.Max))
                nud.Minimum = CDec(Val(DataTableLoc.Min))
                nud.Increment = CDec(1 / (10 ^ dp))
                nud.SetValue(CDec(intVal / (10 ^ dp)))
            End If
        Else
            For Indice As Integer = 1 To Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).ListLblT.Count
                Dim lbl = Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).ListLblT(Indice - 1)
                ' Labels are only redone when the divisor changes. For example, mol 0.1 gives
                ' divisor 10, so a myValue of "125" shows as 12.5 in the Risoluzione format. An
                ' empty myValue leaves the text untouched.
                If CDbl(lbl.myDivisor) <> (1 / mol) Then
                    lbl.myDivisor = CDec(1 / mol)
                    lbl.myFormat = DataTableLoc.Risoluzione
                    If lbl.myValue <> "" Then
                        lbl.Text = Format(CDec(CDbl(lbl.myValue) / CDbl(lbl.myDivisor)), lbl.myFormat)
                    End If
                End If
            Next
        End If
        For Each lbl In Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).listLbl
            If TypeOf lbl Is Label AndAlso ToolTipPar.GetToolTip(lbl) = ParS Then
                ' A caption already containing "(unit)" is left alone. Otherwise the text before
                ' the first '(' is kept and "(bar)" is added for a case-insensitive "bar" unit, or
                ' "(PSI)" for any other unit. For example, "Pressure (PSI)" becomes "Pressure
                ' (bar)".
                If DataTableLoc.UnitaMisura IsNot Nothing AndAlso lbl.Text.Contains("(" & DataTableLoc.UnitaMisura & ")") = False Then
                    If DataTableLoc.UnitaMisura.ToLower = "bar" Then
                        Dim myS() As String = lbl.Text.Split("("c)
                        lbl.Text = myS(0) & "(bar)"
                    Else
                        Dim myS() As String = lbl.Text.Split("("c)
                        lbl.Text = myS(0) & "(PSI)"
                    End If
                    ToolTip1.SetToolTip(lbl, lbl.Text)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only parameters with a numeric control are affected; label-only parameters are ignored.
    ''' </summary>
    Private Sub SetMin(ByVal ParS As String, ByVal Value As Decimal)
        Dim Splitted() As String = Split(ParS, ".")
        If Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).NUDT IsNot Nothing Then
            Dim nud = Cfg.MatPar(CInt(Splitted(0)), CInt(Splitted(1))).NUDT
            nud.Minimum = Value
        End If

    End Sub

End Class
