' Flags configuration conflicts on the boiler form by painting the clashing input selectors and
' parameters yellow, and reports whether the form can be accepted. CheckCompatibility first clears
' earlier yellow marks. It then records, for each signal type (NTC, PT2, PT3, 0-10V), which
' selectors use it and tests whether that mix can coexist, and last it checks forbidden parameter
' pairs. CheckConfOK and CheckAlmOK only read back colours, so their answer reflects the current
' selections only after CheckCompatibility and the code that sets red marks have run.
' GetDescriptionIn condenses the selectors using one signal type into a bit mask.
Partial Public Class FrmCaldaiaL1
    Inherits Form

#Region "Main routines"

    ''' <summary>
    ''' Rebuilds every yellow conflict mark from the current selections. Red marks are left
    ''' untouched, so range errors set elsewhere survive this pass.
    ''' </summary>
    Private Sub CheckCompatibility()
        ' Clearing yellow first lets a conflict the user has resolved disappear; without it, marks
        ' would only accumulate.
        For Each c As DomainUpDown In C_Compatibility
            If c.BackColor = Color.Yellow Then c.BackColor = Color.White
        Next

        ' Selectors in this list whose Text is "NTC" get highlighted when an NTC conflict is
        ' found.
        Dim I_ALL As New Collection 'lista degli ingressi per la verifica di compatibilita
        I_ALL.Add(DUD_SONDAEXT)
        I_ALL.Add(DUD7)
        I_ALL.Add(DUD9)
        I_ALL.Add(DUD13)
        I_ALL.Add(DUD16)
        I_ALL.Add(DUD8)
        I_ALL.Add(DUD24)
        I_ALL.Add(DUD_CDVM)
        I_ALL.Add(DUD_CR_I)

        'verifica incompatibilita NTC
        Dim i_ntc As String = ""
        'check available inputs
        If DUD_SONDAEXT.Text = "NTC" Then i_ntc &= "A"
        ' Each selector set to NTC appends one class letter (A, D or C). The string therefore
        ' records both how many inputs use the signal and of which kind; DUD_SONDAEXT above and
        ' DUD24 below count as A.
        If DUD7.Text = "NTC" Then i_ntc &= "D"
        If DUD9.Text = "NTC" Then i_ntc &= "D"
        If DUD13.Text = "NTC" Then i_ntc &= "D"
        If DUD16.Text = "NTC" Then i_ntc &= "D"
        If DUD_CDVM.Text = "NTC" Then i_ntc &= "D"
        ' DUD8 contributes according to DUD6: index 1 counts as A and index 2 as D. Any other
        ' index adds nothing, even if DUD8 is set to NTC.
        If DUD8.Text = "NTC" Then
            Select Case DUD6.SelectedIndex
                Case 1 : i_ntc &= "A"
                Case 2 : i_ntc &= "D"
            End Select
        End If
        If DUD24.Text = "NTC" Then i_ntc &= "A"
        If DUD_CR_I.Text = "NTC" Then i_ntc &= "C" 'optional input

        ' A conflict is flagged when A and D are mixed, when A appears more than once (its first
        ' and last index differ), or when C appears together with any other letter. Only D's alone
        ' (any count, including none), a single A or a single C pass. Examples: "DDD" passes; "AA"
        ' fails on the A count; "DC" has length 2 with a C, so it fails; "C" alone passes because
        ' of the length test.
        If (i_ntc.Contains("A") AndAlso i_ntc.Contains("D")) OrElse Not (i_ntc.IndexOf("A") = i_ntc.LastIndexOf("A") AndAlso (i_ntc.Contains("C") = False OrElse i_ntc.Length <= 1)) Then
            For Each c As DomainUpDown In I_ALL
                If c.Text = "NTC" Then c.BackColor = Color.Yellow
            Next
        End If
        ' Any NTC in use clashes with DUD18 at index 6 or 7; both the NTC selectors and DUD18 are
        ' marked.
        If i_ntc <> "" Then 'if there is at least one NTC check P18 selection
            If DUD18.SelectedIndex = 6 OrElse DUD18.SelectedIndex = 7 Then
                For Each c As DomainUpDown In I_ALL
                    If c.Text = "NTC" Then c.BackColor = Color.Yellow
                Next
                DUD18.BackColor = Color.Yellow
            End If
        End If

        ' Same scheme for PT2, with DUD_SondaFumi added as an A input and DUD_SONDAEXT not taking
        ' part.
        Dim In_PT2 As New Collection
        In_PT2.Add(DUD7)
        In_PT2.Add(DUD9)
        In_PT2.Add(DUD13)
        In_PT2.Add(DUD16)
        In_PT2.Add(DUD8)
        In_PT2.Add(DUD24)
        In_PT2.Add(DUD_CDVM)
        In_PT2.Add(DUD_SondaFumi)
        In_PT2.Add(DUD_CR_I)

        'verifica incompatibilita PT2
        Dim i_pt2 As String = ""
        'check available inputs
        If DUD7.Text = "PT2" Then i_pt2 &= "D"
        If DUD9.Text = "PT2" Then i_pt2 &= "D"
        If DUD13.Text = "PT2" Then i_pt2 &= "D"
        If DUD16.Text = "PT2" Then i_pt2 &= "D"
        If DUD_CDVM.Text = "PT2" Then i_pt2 &= "D"
        If DUD8.Text = "PT2" Then
            Select Case DUD6.SelectedIndex
                Case 1 : i_pt2 &= "A"
                Case 2 : i_pt2 &= "D"
            End Select
        End If
        If DUD24.Text = "PT2" Then i_pt2 &= "A"
        If DUD_SondaFumi.Text = "PT2" Then i_pt2 &= "A"
        If DUD_CR_I.Text = "PT2" Then i_pt2 &= "C"
        'controlla fattibilita della porta allo stato attuale della configurazione
        If (i_pt2.Contains("A") AndAlso i_pt2.Contains("D")) OrElse Not (i_pt2.IndexOf("A") = i_pt2.LastIndexOf("A") AndAlso (i_pt2.Contains("C") = False OrElse i_pt2.Length <= 1)) Then
            For Each c As DomainUpDown In In_PT2
                If c.Text = "PT2" Then c.BackColor = Color.Yellow
            Next
        End If
        ' When Ind_L2 is 0 and DUD_CALD is at index 1, any PT2 use at all is a conflict, whatever
        ' the letter mix. DUD_CALD is marked along with the PT2 selectors.
        If Ind_L2 = 0 AndAlso DUD_CALD.SelectedIndex = 1 Then 'in modalita' doppia caldaia la sonda di alta e' multiplexata come per il boiler ma senza essere attivata da nessun parametro
            If i_pt2 <> "" Then 'controlla se ci sono ingressi disponibili per la sonda di alta
                For Each c As DomainUpDown In In_PT2
                    If c.Text = "PT2" Then c.BackColor = Color.Yellow
                Next
                DUD_CALD.BackColor = Color.Yellow
            End If
        End If
        ' In that same mode, DUD17 or DUD21 at index 4 also clashes with DUD_CALD, even when no
        ' selector uses PT2.
        If Ind_L2 = 0 AndAlso DUD_CALD.SelectedIndex = 1 AndAlso (DUD17.SelectedIndex = 4 OrElse DUD21.SelectedIndex = 4) Then
            DUD_CALD.BackColor = Color.Yellow
            If DUD17.SelectedIndex = 4 Then DUD17.BackColor = Color.Yellow
            If DUD21.SelectedIndex = 4 Then DUD21.BackColor = Color.Yellow
        End If

        ' With any PT2 in use, DUD17 or DUD21 at index 4 is a conflict; only the ones actually at
        ' index 4 are marked.
        If i_pt2 <> "" Then 'controlla la possibilita' di attivare la sonda temperatura bruciatore e regolazione bruciatore
            If DUD17.SelectedIndex = 4 OrElse DUD21.SelectedIndex = 4 Then
                For Each c As DomainUpDown In In_PT2
                    If c.Text = "PT2" Then c.BackColor = Color.Yellow
                Next
                If DUD17.SelectedIndex = 4 Then DUD17.BackColor = Color.Yellow
                If DUD21.SelectedIndex = 4 Then DUD21.BackColor = Color.Yellow
            End If
        End If


        ' The PT3 list adds DUD25, which counts as an A input whenever its text is anything but
        ' "OFF".
        Dim In_PT3 As New Collection
        In_PT3.Add(DUD7)
        In_PT3.Add(DUD9)
        In_PT3.Add(DUD13)
        In_PT3.Add(DUD16)
        In_PT3.Add(DUD8)
        In_PT3.Add(DUD24)
        In_PT3.Add(DUD_CDVM)
        In_PT3.Add(DUD25)
        In_PT3.Add(DUD_SondaFumi)
        In_PT3.Add(DUD_CR_I)

        'verifica incompatibilita PT3
        Dim i_pt3 As String = ""
        'check available inputs
        If DUD7.Text = "PT3" Then i_pt3 &= "D"
        If DUD9.Text = "PT3" Then i_pt3 &= "D"
        If DUD13.Text = "PT3" Then i_pt3 &= "D"
        If DUD16.Text = "PT3" Then i_pt3 &= "D"
        If DUD_CDVM.Text = "PT3" Then i_pt3 &= "D"
        If DUD8.Text = "PT3" Then
            Select Case DUD6.SelectedIndex
                Case 1 : i_pt3 &= "A"
                Case 2 : i_pt3 &= "D"
            End Select
        End If
        If DUD24.Text = "PT3" Then i_pt3 &= "A"
        If DUD25.Text <> "OFF" Then i_pt3 &= "A"
        If DUD_SondaFumi.Text = "PT3" Then i_pt3 &= "A"
        If DUD_CR_I.Text = "PT3" Then i_pt3 &= "C"
        'controlla fattibilita della porta allo stato attuale della configurazione
        If (i_pt3.Contains("A") AndAlso i_pt3.Contains("D")) OrElse Not (i_pt3.IndexOf("A") = i_pt3.LastIndexOf("A") AndAlso (i_pt3.Contains("C") = False OrElse i_pt3.Length <= 1)) Then
            For Each c As DomainUpDown In In_PT3
                If c.Text = "PT3" Then c.BackColor = Color.Yellow
            Next
            ' DUD25 is marked on the same not-OFF test used to count it, rather than by the PT3
            ' text checked in the loop above.
            If DUD25.Text <> "OFF" Then DUD25.BackColor = Color.Yellow
        End If
        ' Same burner check as for PT2: any PT3 use plus DUD17 or DUD21 at index 4 is a conflict.
        If i_pt3 <> "" Then 'controlla la possibilita' di attivare la sonda temperatura bruciatore e regolazione bruciatore
            If DUD17.SelectedIndex = 4 OrElse DUD21.SelectedIndex = 4 Then
                If DUD17.SelectedIndex = 4 Then DUD17.BackColor = Color.Yellow
                If DUD21.SelectedIndex = 4 Then DUD21.BackColor = Color.Yellow
                For Each c As DomainUpDown In In_PT3
                    If c.Text = "PT3" Then c.BackColor = Color.Yellow
                Next
            End If
        End If

        ' The 0-10V list adds DUD15 and leaves out DUD16 and DUD24.
        Dim In_010V As New Collection
        In_010V.Add(DUD7)
        In_010V.Add(DUD9)
        In_010V.Add(DUD13)
        In_010V.Add(DUD15)
        In_010V.Add(DUD8)
        In_010V.Add(DUD_CDVM)
        In_010V.Add(DUD_CR_I)

        'verifica incompatibilita 0-10V
        Dim i_010V As String = ""
        'check available inputs
        If DUD7.Text = "0-10V" Then i_010V &= "D"
        If DUD9.Text = "0-10V" Then i_010V &= "D"
        If DUD13.Text = "0-10V" Then i_010V &= "D"
        ' DUD15 set to "ON" counts as an A use of 0-10V. Unlike for the other signals, DUD8 is
        ' always a D here, regardless of DUD6.
        If DUD15.Text = "ON" Then i_010V &= "A"
        If DUD8.Text = "0-10V" Then i_010V &= "D"
        If DUD_CDVM.Text = "0-10V" Then i_010V &= "D"
        If DUD_CR_I.Text = "0-10V" Then i_010V &= "C"
        If (i_010V.Contains("A") AndAlso i_010V.Contains("D")) OrElse Not (i_010V.IndexOf("A") = i_010V.LastIndexOf("A") AndAlso (i_010V.Contains("C") = False OrElse i_010V.Length <= 1)) Then
            For Each c As DomainUpDown In In_010V
                If c.Text = "0-10V" Then c.BackColor = Color.Yellow
            Next
            If DUD15.Text = "ON" Then DUD15.BackColor = Color.Yellow
        End If

        'verifica posizione sifoni
        Dim positions As Collection = New Collection
        ' Each entry is a forbidden "DUD18 index,DUD1 index" pair.
        positions.Add("5,1")
        positions.Add("1,2")
        positions.Add("2,2")
        positions.Add("3,2")
        positions.Add("4,2")
        positions.Add("6,2")
        positions.Add("7,1")
        ' Example: DUD18 at index 5 and DUD1 at index 1 give "5,1", which matches the first entry
        ' and marks both controls yellow.
        Dim status As String = DUD18.SelectedIndex & "," & DUD1.SelectedIndex

        For Each s In positions
            If status = s Then
                DUD18.BackColor = Color.Yellow
                DUD1.BackColor = Color.Yellow
                ' One match is enough, since every pair marks the same two controls.
                Exit For
            End If
        Next

        ' DUD8 at index 3 is accepted only when DUD6 is at index 2.
        If DUD6.SelectedIndex <> 2 AndAlso DUD8.SelectedIndex = 3 Then
            DUD6.BackColor = Color.Yellow
            DUD8.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Returns False as soon as any NumericUpDown or DomainUpDown directly inside an enabled
    ''' GroupBox on TP2 is red or yellow. Controls in disabled group boxes, or nested deeper, are
    ''' ignored, and with no such controls the result is True.
    ''' </summary>
    Private Function CheckConfOK() As Boolean
        For Each c As Control In TP2.Controls
            If TypeOf c Is GroupBox AndAlso c.Enabled Then
                For Each i As Control In c.Controls
                    If TypeOf (i) Is NumericUpDown OrElse TypeOf (i) Is DomainUpDown Then
                        If i.BackColor = Color.Red OrElse i.BackColor = Color.Yellow Then Return False
                    End If
                Next
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Judges alarm settings by colour: any red field listed here vetoes acceptance. The exception
    ''' is the maximum thresholds 2 to 5, which veto only when GetInputAD gives the stated result
    ''' for their signal type.
    ''' </summary>
    Private Function CheckAlmOK() As Boolean 'NON SONO CONTROLLATI ESPLICITAMENTE DAL DB DEGLI ERRORI: NTC A e PT2 / PT3 disponibili, modifica logica conversione da AD / IP
        If DUD_S_Min1.BackColor = Color.Red Then Return False
        If DUD_S_Max1.BackColor = Color.Red Then Return False

        If DUD_S_Min2.BackColor = Color.Red Then Return False
        ' A red DUD_S_Max2 counts only when GetInputAD("NTC") returns "A"; sensors 3 and 4 follow
        ' the same pattern with PT2 and PT3.
        If DUD_S_Max2.BackColor = Color.Red AndAlso GetInputAD("NTC") = "A" Then Return False

        If DUD_S_Min3.BackColor = Color.Red Then Return False
        If DUD_S_Max3.BackColor = Color.Red AndAlso GetInputAD("PT2") = "A" Then Return False

        If DUD_S_Min4.BackColor = Color.Red Then Return False
        If DUD_S_Max4.BackColor = Color.Red AndAlso GetInputAD("PT3") = "A" Then Return False

        If DUD_S_Min5.BackColor = Color.Red Then Return False
        ' For 0-10V the test is reversed: any result other than "D" lets a red maximum veto.
        If DUD_S_Max5.BackColor = Color.Red AndAlso GetInputAD("0-10V") <> "D" Then Return False

        If NUD_A_R1.BackColor = Color.Red Then Return False
        If NUD_A_R2.BackColor = Color.Red Then Return False
        If NUD_A_R3.BackColor = Color.Red Then Return False
        If NUD_A_R4.BackColor = Color.Red Then Return False
        If NUD_A_R5.BackColor = Color.Red Then Return False

        If DUD_AlmAlimBruc.BackColor = Color.Red Then Return False

        ' A visible Label_H_OI, or DTP_OI showing "00:00", also blocks acceptance regardless of
        ' colours.
        If Label_H_OI.Visible Then Return False 'false revision
        If DTP_OI.Text = "00:00" Then Return False

        If DUD_SondaFumiSoglia.BackColor = Color.Red Then Return False

        Return True
    End Function

    ''' <summary>
    ''' Returns a bit mask with one bit per selector that uses the named signal type. Bit positions
    ''' differ per type, so a mask is meaningful only together with its name. Example: NTC selected
    ''' on DUD7 and DUD8 sets bits 1 and 5, giving 2 + 32 = 34. An unrecognised name returns 0.
    ''' </summary>
    Private Function GetDescriptionIn(ByVal NameIn As String) As Integer
        Dim maskATT As Integer = 0

        Select Case NameIn
            Case "NTC"
                ' These tests compare SelectedItem, whereas CheckCompatibility compares Text.
                If DUD_SONDAEXT.SelectedItem = "NTC" Then maskATT = maskATT Or 1 << 0
                If DUD7.SelectedItem = "NTC" Then maskATT = maskATT Or 1 << 1
                If DUD9.SelectedItem = "NTC" Then maskATT = maskATT Or 1 << 2
                If DUD13.SelectedItem = "NTC" Then maskATT = maskATT Or 1 << 3
                If DUD16.SelectedItem = "NTC" Then maskATT = maskATT Or 1 << 4
                If DUD8.SelectedItem = "NTC" Then maskATT = maskATT Or 1 << 5
                If DUD24.SelectedItem = "NTC" Then maskATT = maskATT Or 1 << 6
                If DUD_CDVM.SelectedItem = "NTC" Then maskATT = maskATT Or 1 << 7  'multiplexare
                If DUD_CR_I.SelectedItem = "NTC" Then maskATT = maskATT Or 1 << 8  'solo se attivato in L2!
            Case "PT2"
                If DUD7.SelectedItem = "PT2" Then maskATT = maskATT Or 1 << 0
                If DUD9.SelectedItem = "PT2" Then maskATT = maskATT Or 1 << 1
                If DUD13.SelectedItem = "PT2" Then maskATT = maskATT Or 1 << 2
                If DUD16.SelectedItem = "PT2" Then maskATT = maskATT Or 1 << 3
                If DUD8.SelectedItem = "PT2" Then maskATT = maskATT Or 1 << 4
                If DUD24.SelectedItem = "PT2" Then maskATT = maskATT Or 1 << 5
                ' Bit 6 for PT2 depends on the Ind_L2/DUD_CALD mode, not on any selector value,
                ' matching the extra PT2 conflict in CheckCompatibility.
                If Ind_L2 = 0 AndAlso DUD_CALD.SelectedIndex = 1 Then ' test alta caldaia solo in mono caldaia
                    maskATT = maskATT Or 1 << 6
                End If
                If DUD_CDVM.SelectedItem = "PT2" Then maskATT = maskATT Or 1 << 7  'multiplexare
                If DUD_CR_I.SelectedItem = "PT2" Then maskATT = maskATT Or 1 << 8  'solo se attivato in L2
                If DUD_SondaFumi.SelectedItem = "PT2" Then maskATT = maskATT Or 1 << 9
            Case "PT3"
                If DUD7.SelectedItem = "PT3" Then maskATT = maskATT Or 1 << 0
                If DUD9.SelectedItem = "PT3" Then maskATT = maskATT Or 1 << 1
                If DUD13.SelectedItem = "PT3" Then maskATT = maskATT Or 1 << 2
                If DUD16.SelectedItem = "PT3" Then maskATT = maskATT Or 1 << 3
                If DUD8.SelectedItem = "PT3" Then maskATT = maskATT Or 1 << 4
                If DUD24.SelectedItem = "PT3" Then maskATT = maskATT Or 1 << 5
                If DUD_CDVM.SelectedItem = "PT3" Then maskATT = maskATT Or 1 << 6  'multiplexare
                ' Bit 7 comes from DUD17 or DUD21 being at index 4, not from a selector reading
                ' "PT3".
                If DUD17.SelectedIndex = 4 OrElse DUD21.SelectedIndex = 4 Then maskATT = maskATT Or 1 << 7  'solo se attivato P2 o P6 o P134
                If DUD_CR_I.SelectedItem = "PT3" Then maskATT = maskATT Or 1 << 8  'solo se attivato in L2
                If DUD_SondaFumi.SelectedItem = "PT3" Then maskATT = maskATT Or 1 << 9  'solo se attivo l'allarme di temperatura fumi
                ' Bit 10 is set whenever DUD25 is not "OFF", the same test CheckCompatibility uses
                ' to count DUD25 as an A input.
                If DUD25.SelectedItem <> "OFF" Then maskATT = maskATT Or 1 << 10  'Sonda Alimentazione Bruciatore
            ' The case key is "010V", while the selectors are compared against "0-10V"; callers
            ' must pass "010V". DUD15 at "ON" supplies bit 3.
            Case "010V"
                If DUD7.SelectedItem = "0-10V" Then maskATT = maskATT Or 1 << 0
                If DUD9.SelectedItem = "0-10V" Then maskATT = maskATT Or 1 << 1
                If DUD13.SelectedItem = "0-10V" Then maskATT = maskATT Or 1 << 2
                If DUD15.SelectedItem = "ON" Then maskATT = maskATT Or 1 << 3
                If DUD8.SelectedItem = "0-10V" Then maskATT = maskATT Or 1 << 4
                If DUD_CDVM.SelectedItem = "0-10V" Then maskATT = maskATT Or 1 << 5
                If DUD_CR_I.SelectedItem = "0-10V" Then maskATT = maskATT Or 1 << 6 'solo se attivato in L2
        End Select

        ' The highest bit used is 10 (value 1024), so the mask fits comfortably in an Integer.
        Return maskATT
    End Function

#End Region

End Class
