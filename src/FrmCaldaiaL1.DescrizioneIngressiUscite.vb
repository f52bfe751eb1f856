' Fills the form's description lists from input bit masks and converts between the form's probe
' selections and a per-input analog/digital code. SetDescriptionIn reads Cfg into ListBox1-4, and
' SetListBox reads CfgStato into the LB_ lists; both map the same bit positions to the same QWE
' indices for the NTC, PT2, PT3 and 0-10V inputs. GetAllInputAD_FromForm packs the current
' selections into one byte with a two-bit field per input, and GetInputAD reads the same bit pairs
' of Cfg.InDigitali back as "A", "D" or "". The Set_*_StateView methods take that same "A"/"D"
' code to switch the min/max controls. LB_010V is written by both list-filling methods, and each
' PT3 mask can add an entry to its PT2 list.
Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form


#Region "Descrizione Ingressi/Uscite"
    ''' <summary>
    ''' Each list is cleared, then gets one entry per set bit, in ascending bit order, so a zero
    ''' mask leaves it empty. For example, DescrizioneInNTC = 5 (bits 1 and 4) gives QWE(239) then
    ''' QWE(241); bits 128 and 256 map to indices 338 and 484 rather than continuing the run.
    ''' </summary>
    Private Sub SetDescriptionIn()
        '-------------------------------- NTC --------------------------------
        ListBox1.Items.Clear()
        If (Cfg.DescrizioneInNTC And 1) <> 0 Then
            ListBox1.Items.Add(QWE(239))
        End If
        If (Cfg.DescrizioneInNTC And 2) <> 0 Then
            ListBox1.Items.Add(QWE(240))
        End If
        If (Cfg.DescrizioneInNTC And 4) <> 0 Then
            ListBox1.Items.Add(QWE(241))
        End If
        If (Cfg.DescrizioneInNTC And 8) <> 0 Then
            ListBox1.Items.Add(QWE(242))
        End If
        If (Cfg.DescrizioneInNTC And 16) <> 0 Then
            ListBox1.Items.Add(QWE(243))
        End If
        If (Cfg.DescrizioneInNTC And 32) <> 0 Then
            ListBox1.Items.Add(QWE(244))
        End If
        If (Cfg.DescrizioneInNTC And 64) <> 0 Then
            ListBox1.Items.Add(QWE(245))
        End If
        If (Cfg.DescrizioneInNTC And 128) <> 0 Then
            ListBox1.Items.Add(QWE(338))
        End If
        If (Cfg.DescrizioneInNTC And 256) <> 0 Then
            ListBox1.Items.Add(QWE(484))
        End If

        '-------------------------------- PT2 --------------------------------
        ListBox2.Items.Clear()
        ' The And result is used directly as the condition: any nonzero result counts as True, so
        ' these tests behave like the explicit <> 0 tests in the NTC block.
        If Cfg.DescrizioneInPT2 And 1 Then
            ListBox2.Items.Add(QWE(240))
        End If
        If Cfg.DescrizioneInPT2 And 2 Then
            ListBox2.Items.Add(QWE(241))
        End If
        If Cfg.DescrizioneInPT2 And 4 Then
            ListBox2.Items.Add(QWE(242))
        End If
        If Cfg.DescrizioneInPT2 And 8 Then
            ListBox2.Items.Add(QWE(243))
        End If
        If Cfg.DescrizioneInPT2 And 16 Then
            ListBox2.Items.Add(QWE(244))
        End If
        If Cfg.DescrizioneInPT2 And 32 Then
            ListBox2.Items.Add(QWE(245))
        End If
        If Cfg.DescrizioneInPT2 And 64 Then
            ListBox2.Items.Add(QWE(246))
        End If
        If Cfg.DescrizioneInPT2 And 128 Then
            ListBox2.Items.Add(QWE(338))
        End If
        If Cfg.DescrizioneInPT2 And 256 Then
            ListBox2.Items.Add(QWE(484))
        End If
        If Cfg.DescrizioneInPT2 And 512 Then
            ListBox2.Items.Add(QWE(485))
        End If

        '-------------------------------- PT3 --------------------------------
        ListBox3.Items.Clear()
        If Cfg.DescrizioneInPT3 And 1 Then
            ListBox3.Items.Add(QWE(240))
        End If
        If Cfg.DescrizioneInPT3 And 2 Then
            ListBox3.Items.Add(QWE(241))
        End If
        If Cfg.DescrizioneInPT3 And 4 Then
            ListBox3.Items.Add(QWE(242))
        End If
        If Cfg.DescrizioneInPT3 And 8 Then
            ListBox3.Items.Add(QWE(243))
        End If
        If Cfg.DescrizioneInPT3 And 16 Then
            ListBox3.Items.Add(QWE(244))
        End If
        If Cfg.DescrizioneInPT3 And 32 Then
            ListBox3.Items.Add(QWE(245))
        End If
        If Cfg.DescrizioneInPT3 And 64 Then
            ListBox3.Items.Add(QWE(338))
        End If
        ' Bit 128 of the PT3 mask also appends QWE(339) to the PT2 list. ListBox2 is cleared and
        ' filled above, so this block must stay after the PT2 block or the extra entry would be
        ' wiped.
        If Cfg.DescrizioneInPT3 And 128 Then
            ListBox2.Items.Add(QWE(339))
            ListBox3.Items.Add(QWE(340))
        End If
        If Cfg.DescrizioneInPT3 And 256 Then
            ListBox3.Items.Add(QWE(484))
        End If
        If Cfg.DescrizioneInPT3 And 512 Then
            ListBox3.Items.Add(QWE(485))
        End If
        If Cfg.DescrizioneInPT3 And 1024 Then
            ListBox3.Items.Add(QWE(483))
        End If

        '-------------------------------- 0-10V --------------------------------
        ListBox4.Items.Clear()
        If Cfg.DescrizioneIn010V And 1 Then
            ListBox4.Items.Add(QWE(240))
        End If
        If Cfg.DescrizioneIn010V And 2 Then
            ListBox4.Items.Add(QWE(241))
        End If
        If Cfg.DescrizioneIn010V And 4 Then
            ListBox4.Items.Add(QWE(242))
        End If
        ' Bit 8 shows the fixed entry QWE(247); otherwise the list shows the configured input name
        ' with its unit in brackets. For example, name "Flow" and unit "l/min" give "Flow
        ' (l/min)". An empty name with a unit still yields " (bar)"-style text, which is not empty
        ' and so is added.
        If Cfg.DescrizioneIn010V And 8 Then
            ListBox4.Items.Add(QWE(247))
            ' When Label_DO is empty, LB_010V is reduced to this single entry. SetListBox also
            ' clears and rebuilds LB_010V, so whichever of the two methods runs last decides its
            ' contents.
            If Label_DO.Text = "" Then ' se l'ingresso è configurato diverso da OFF allora è NA quindi lo cancello
                LB_010V.Items.Clear()
                LB_010V.Items.Add(QWE(247))
            End If
        Else
            Dim nome As String = Cfg.NomeInput0_10V
            If Cfg.UnitaMisura <> "" Then
                nome &= " (" & Cfg.UnitaMisura & ")"
            End If
            If nome <> "" Then
                ListBox4.Items.Add(nome)
            End If
            If Label_DO.Text = "" Then ' se l'ingresso è configurato diverso da OFF allora è NA quindi lo cancello
                LB_010V.Items.Clear()
                If nome <> "" Then
                    LB_010V.Items.Add(nome)
                End If
            End If
        End If

        ' Bits 16, 32 and 64 are checked in both branches, so their entries follow either the
        ' fixed entry or the custom name.
        If Cfg.DescrizioneIn010V And 16 Then
            ListBox4.Items.Add(QWE(248))
        End If
        If Cfg.DescrizioneIn010V And 32 Then
            ListBox4.Items.Add(QWE(338))
        End If
        If Cfg.DescrizioneIn010V And 64 Then
            ListBox4.Items.Add(QWE(484))
        End If
    End Sub
    ''' <summary>
    ''' Uses the same bit-to-entry mapping as SetDescriptionIn, but reads CfgStato and writes the
    ''' LB_ lists. In the 0-10V part the custom name is always used when bit 8 is clear, with no
    ''' Label_DO check.
    ''' </summary>
    Private Sub SetListBox()
        '------------ List State NTC -------------
        LB_NTC.Items.Clear()

        If (CfgStato.DescrizioneInNTC And 1) <> 0 Then
            LB_NTC.Items.Add(QWE(239))
        End If
        If (CfgStato.DescrizioneInNTC And 2) <> 0 Then
            LB_NTC.Items.Add(QWE(240))
        End If
        If (CfgStato.DescrizioneInNTC And 4) <> 0 Then
            LB_NTC.Items.Add(QWE(241))
        End If
        If (CfgStato.DescrizioneInNTC And 8) <> 0 Then
            LB_NTC.Items.Add(QWE(242))
        End If
        If (CfgStato.DescrizioneInNTC And 16) <> 0 Then
            LB_NTC.Items.Add(QWE(243))
        End If
        If (CfgStato.DescrizioneInNTC And 32) <> 0 Then
            LB_NTC.Items.Add(QWE(244))
        End If
        If (CfgStato.DescrizioneInNTC And 64) <> 0 Then
            LB_NTC.Items.Add(QWE(245))
        End If
        If (CfgStato.DescrizioneInNTC And 128) <> 0 Then
            LB_NTC.Items.Add(QWE(338))
        End If
        If (CfgStato.DescrizioneInNTC And 256) <> 0 Then
            LB_NTC.Items.Add(QWE(484))
        End If

        '------------ List State PT2 -------------
        LB_PT2.Items.Clear()
        If (CfgStato.DescrizioneInPT2 And 1) <> 0 Then
            LB_PT2.Items.Add(QWE(240))
        End If
        If (CfgStato.DescrizioneInPT2 And 2) <> 0 Then
            LB_PT2.Items.Add(QWE(241))
        End If
        If (CfgStato.DescrizioneInPT2 And 4) <> 0 Then
            LB_PT2.Items.Add(QWE(242))
        End If
        If (CfgStato.DescrizioneInPT2 And 8) <> 0 Then
            LB_PT2.Items.Add(QWE(243))
        End If
        If (CfgStato.DescrizioneInPT2 And 16) <> 0 Then
            LB_PT2.Items.Add(QWE(244))
        End If
        If (CfgStato.DescrizioneInPT2 And 32) <> 0 Then
            LB_PT2.Items.Add(QWE(245))
        End If
        If (CfgStato.DescrizioneInPT2 And 64) <> 0 Then
            LB_PT2.Items.Add(QWE(246))
        End If
        If (CfgStato.DescrizioneInPT2 And 128) <> 0 Then
            LB_PT2.Items.Add(QWE(338))
        End If
        If (CfgStato.DescrizioneInPT2 And 256) <> 0 Then
            LB_PT2.Items.Add(QWE(484))
        End If
        If (CfgStato.DescrizioneInPT2 And 512) <> 0 Then
            LB_PT2.Items.Add(QWE(485))
        End If

        '------------ List State PT3 -------------
        LB_PT3.Items.Clear()
        If (CfgStato.DescrizioneInPT3 And 1) <> 0 Then
            LB_PT3.Items.Add(QWE(240))
        End If
        If (CfgStato.DescrizioneInPT3 And 2) <> 0 Then
            LB_PT3.Items.Add(QWE(241))
        End If
        If (CfgStato.DescrizioneInPT3 And 4) <> 0 Then
            LB_PT3.Items.Add(QWE(242))
        End If
        If (CfgStato.DescrizioneInPT3 And 8) <> 0 Then
            LB_PT3.Items.Add(QWE(243))
        End If
        If (CfgStato.DescrizioneInPT3 And 16) <> 0 Then
            LB_PT3.Items.Add(QWE(244))
        End If
        If (CfgStato.DescrizioneInPT3 And 32) <> 0 Then
            LB_PT3.Items.Add(QWE(245))
        End If
        If (CfgStato.DescrizioneInPT3 And 64) <> 0 Then
            LB_PT3.Items.Add(QWE(338))
        End If
        ' As in SetDescriptionIn, bit 128 of the PT3 mask adds to the PT2 list, which is already
        ' filled at this point.
        If (CfgStato.DescrizioneInPT3 And 128) <> 0 Then
            LB_PT2.Items.Add(QWE(339))
            LB_PT3.Items.Add(QWE(340))
        End If
        If (CfgStato.DescrizioneInPT3 And 256) <> 0 Then
            LB_PT3.Items.Add(QWE(484))
        End If
        If (CfgStato.DescrizioneInPT3 And 512) <> 0 Then
            LB_PT3.Items.Add(QWE(485))
        End If
        If (CfgStato.DescrizioneInPT3 And 1024) <> 0 Then
            LB_PT3.Items.Add(QWE(483))
        End If

        '------------ List State 0-10V -------------
        LB_010V.Items.Clear()
        If (CfgStato.DescrizioneIn010V And 1) <> 0 Then
            LB_010V.Items.Add(QWE(240))
        End If
        If (CfgStato.DescrizioneIn010V And 2) <> 0 Then
            LB_010V.Items.Add(QWE(241))
        End If
        If (CfgStato.DescrizioneIn010V And 4) <> 0 Then
            LB_010V.Items.Add(QWE(242))
        End If
        If (CfgStato.DescrizioneIn010V And 8) <> 0 Then
            LB_010V.Items.Add(QWE(247))
        Else
            Dim nome As String = CfgStato.NomeIn0_10V
            If CfgStato.UnitaMisura <> "" Then
                nome &= " (" & CfgStato.UnitaMisura & ")"
            End If
            If nome <> "" Then
                LB_010V.Items.Add(nome)
            End If
        End If
        If (CfgStato.DescrizioneIn010V And 16) <> 0 Then
            LB_010V.Items.Add(QWE(248))
        End If
        If (CfgStato.DescrizioneIn010V And 32) <> 0 Then
            LB_010V.Items.Add(QWE(338))
        End If
        If (CfgStato.DescrizioneIn010V And 64) <> 0 Then
            LB_010V.Items.Add(QWE(484))
        End If

        '------------ List State Tipo Bruciatore -------------
        LB_TipoBruciatore.Items.Clear()
        ' The stored value is used as an index into the DUD18 entries. If the index selects no
        ' entry, the exception is swallowed and the list stays empty; the relay lists below work
        ' the same way.
        Try
            LB_TipoBruciatore.Items.Add(DUD18.Items(CfgStato.TipoBruciatore))
        Catch
        End Try

        '------------ List State Relè 1 e 2 -------------
        LB_R1.Items.Clear()
        Try
            LB_R1.Items.Add(DUD17.Items(CfgStato.DescrizioneOutR1))
        Catch
        End Try

        LB_R2.Items.Clear()
        Try
            LB_R2.Items.Add(DUD21.Items(CfgStato.DescrizioneOutR2))
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Builds a byte with two bits per input: NTC in bits 0-1, PT2 in bits 2-3, PT3 in bits 4-5 and
    ''' 0-10V in bits 6-7. These are the same pairs GetInputAD reads from Cfg.InDigitali.
    ''' </summary>
    Private Function GetAllInputAD_FromForm() As Byte
        Dim SondeNTC, SondePT2, SondaPT3, S01V As String
        ' The default has the low bit of the first three pairs set and the high bit of the 0-10V
        ' pair set. Each section below changes only its own pair.
        Dim ingressi As Byte = &H95 '1001 0101

        '---------------- GESTIONE NTC ----------------
        SondeNTC = ""
        ' Every control set to this probe type appends "A" or "D", so the string records both how
        ' many controls use the probe and how each one uses it.
        If (DUD_SondaExt.Text = "NTC") Then SondeNTC &= "A"
        If (DUD7.Text = "NTC") Then SondeNTC &= "D"
        If (DUD9.Text = "NTC") Then SondeNTC &= "D"
        If (DUD13.Text = "NTC") Then SondeNTC &= "D"
        If (DUD16.Text = "NTC") Then SondeNTC &= "D"
        ' DUD8 counts only when DUD6 has index 1 ("A") or 2 ("D"). Any other index adds nothing,
        ' even when DUD8 shows the probe.
        If (DUD8.Text = "NTC") Then
            Select Case DUD6.SelectedIndex
                Case 1 : SondeNTC &= "A"
                Case 2 : SondeNTC &= "D"
            End Select
        End If
        If (DUD24.Text = "NTC") Then SondeNTC &= "A"
        If (DUD_CR_I.Text = "NTC") Then SondeNTC &= "D"
        ' The pair is switched only when exactly one control uses the probe and that use is "A".
        ' For example, DUD_SondaExt and DUD7 both set to NTC give "AD", which keeps the default.
        If (SondeNTC = "A") Then
            ingressi = ingressi And &HFE 'NTC A
            ingressi = ingressi Or &H2   'NTC A 
        End If

        '---------------- GESTIONE PT2 ----------------
        SondePT2 = ""

        If DUD7.Text = "PT2" Then SondePT2 &= "D"
        If DUD9.Text = "PT2" Then SondePT2 &= "D"
        If DUD13.Text = "PT2" Then SondePT2 &= "D"
        If DUD16.Text = "PT2" Then SondePT2 &= "D"
        If (DUD8.Text = "PT2") Then
            Select Case DUD6.SelectedIndex
                Case 1 : SondePT2 &= "A"
                Case 2 : SondePT2 &= "D"
            End Select
        End If
        If DUD24.Text = "PT2" Then SondePT2 &= "A"
        ' In this case the letters collected so far are replaced with "A". Later checks can still
        ' append: for example, DUD_SondaFumi also set to PT2 gives "AA", so the pair stays at its
        ' default.
        If (DUD_CALD.SelectedIndex = 1) Then
            If Ind_L2 = 0 Then SondePT2 = "A" 'SE SONO IN COSTANTE ALLORA IL COMPRESSORE LO DA SONDA PT2 
        End If
        If DUD_CR_I.Text = "PT2" Then SondePT2 &= "D"
        If DUD_SondaFumi.Text = "PT2" Then SondePT2 &= "A"
        If SondePT2 = "A" Then
            ingressi = ingressi And &HFB 'PT2 A
            ingressi = ingressi Or &H8   'PT2 A
        End If

        '---------------- GESTIONE PT3 ----------------
        SondaPT3 = ""

        If (DUD7.Text = "PT3") Then SondaPT3 &= "D"
        If (DUD9.Text = "PT3") Then SondaPT3 &= "D"
        If (DUD13.Text = "PT3") Then SondaPT3 &= "D"
        If (DUD16.Text = "PT3") Then SondaPT3 &= "D"
        If (DUD8.Text = "PT3") Then
            Select Case DUD6.SelectedIndex
                Case 1 : SondaPT3 &= "A"
                Case 2 : SondaPT3 &= "D"
            End Select
        End If

        If (DUD24.Text = "PT3") Then SondaPT3 &= "A"
        ' Any DUD25 value other than "OFF" counts as an analog use of PT3, whatever its probe
        ' type.
        If (DUD25.Text <> "OFF") Then SondaPT3 &= "A"
        If DUD_CR_I.Text = "PT3" Then SondaPT3 &= "D"
        If DUD_SondaFumi.Text = "PT3" Then SondaPT3 &= "A"
        If SondaPT3 = "A" Then
            ingressi = ingressi And &HEF 'PT3 A
            ingressi = ingressi Or &H20  'PT3 A
        End If

        '---------------- GESTIONE 0-10V ----------------
        S01V = ""

        If (DUD7.Text = "0-10V") Then S01V &= "D"
        If (DUD9.Text = "0-10V") Then S01V &= "D"
        If (DUD13.Text = "0-10V") Then S01V &= "D"
        If (DUD15.Text = "ON") Then S01V &= "A"
        If (DUD8.Text = "0-10V") Then S01V &= "D"
        If DUD_CR_I.Text = "0-10V" Then S01V &= "D"

        ' The 0-10V rule is the reverse of the others: the pair moves to its "D" setting (bit 6
        ' set, bit 7 cleared) when at least one "D" use exists and no "A" use does. Several "D"
        ' uses are allowed. For example, DUD7 and DUD8 both at 0-10V give "DD", which sets the
        ' pair, while DUD15 "ON" blocks it.
        If S01V.Contains("D") AndAlso Not S01V.Contains("A") Then
            ingressi = ingressi Or &H40 '0-10V D
            ingressi = ingressi And &H7F '0-10V D
        End If

        Return ingressi
    End Function
    ''' <summary>
    ''' Maps a probe name to its bit pair in Cfg.InDigitali. Names other than the four listed leave
    ''' ret at 0.
    ''' </summary>
    Private Function GetInputAD(S As String) As String
        Dim ret As Byte = 0
        Select Case S
            Case "NTC" : ret = GetBit(Cfg.InDigitali, 0, 1)
            Case "PT2" : ret = GetBit(Cfg.InDigitali, 2, 3)
            Case "PT3" : ret = GetBit(Cfg.InDigitali, 4, 5)
            Case "0-10V" : ret = GetBit(Cfg.InDigitali, 6, 7)
        End Select

        ' Only a pair value of 1 ("D") or 2 ("A") is reported; 0 or 3, or an unknown name, returns
        ' "".
        Select Case ret
            Case 1 : Return "D"
            Case 2 : Return "A"
        End Select
        Return ""
    End Function
    ''' <summary>
    ''' Selection is cleared before the list is changed. "A" shows the max control, CB_SMS9 and
    ''' CB_RIC_2, and copies the max control's entries into the min list. "D" hides them and limits
    ''' the min list to OFF/OPEN/CLOSED. Any other code, such as the "" from GetInputAD, only clears
    ''' the selection and leaves items and visibility as they were.
    ''' </summary>
    Private Sub Set_NTC_StateView(AD As String)
        DUD_S_Min2.SelectedIndex = -1   ' under Mono the list keeps its old index after Items.Clear
        Select Case AD
            Case "A"
                DUD_S_Max2.Visible = True
                CB_SMS9.Visible = True
                DUD_S_Min2.Items.Clear()
                DUD_S_Min2.Items.AddRange(DUD_S_Max2.Items)
                CB_RIC_2.Visible = True
            Case "D"
                DUD_S_Max2.Visible = False
                CB_SMS9.Visible = False
                DUD_S_Min2.Items.Clear()
                DUD_S_Min2.Items.Add("OFF")
                DUD_S_Min2.Items.Add("OPEN")
                DUD_S_Min2.Items.Add("CLOSED")
                CB_RIC_2.Visible = False
        End Select
    End Sub
    ''' <summary>
    ''' Same switching as the NTC view, applied to the PT2 controls DUD_S_Min3, DUD_S_Max3, CB_SMS10
    ''' and CB_RIC_3.
    ''' </summary>
    Private Sub Set_PT2_StateView(AD As String)
        DUD_S_Min3.SelectedIndex = -1
        Select Case AD
            Case "A"
                DUD_S_Max3.Visible = True
                CB_SMS10.Visible = True
                DUD_S_Min3.Items.Clear()
                DUD_S_Min3.Items.AddRange(DUD_S_Max3.Items)
                CB_RIC_3.Visible = True
            Case "D"
                DUD_S_Max3.Visible = False
                CB_SMS10.Visible = False
                DUD_S_Min3.Items.Clear()
                DUD_S_Min3.Items.Add("OFF")
                DUD_S_Min3.Items.Add("OPEN")
                DUD_S_Min3.Items.Add("CLOSED")
                CB_RIC_3.Visible = False
        End Select
    End Sub
    ''' <summary>
    ''' Same switching as the NTC view, applied to the PT3 controls DUD_S_Min4, DUD_S_Max4, CB_SMS11
    ''' and CB_RIC_4.
    ''' </summary>
    Private Sub Set_PT3_StateView(AD As String)
        DUD_S_Min4.SelectedIndex = -1
        Select Case AD
            Case "A"
                DUD_S_Max4.Visible = True
                CB_SMS11.Visible = True
                DUD_S_Min4.Items.Clear()
                DUD_S_Min4.Items.AddRange(DUD_S_Max4.Items)
                CB_RIC_4.Visible = True
            Case "D"
                DUD_S_Max4.Visible = False
                CB_SMS11.Visible = False
                DUD_S_Min4.Items.Clear()
                DUD_S_Min4.Items.Add("OFF")
                DUD_S_Min4.Items.Add("OPEN")
                DUD_S_Min4.Items.Add("CLOSED")
                CB_RIC_4.Visible = False
        End Select
    End Sub
    ''' <summary>
    ''' Same as the other views, but there is no CB_RIC control to toggle for the 0-10V input. The
    ''' "D" case is listed first; the order does not change the result.
    ''' </summary>
    Private Sub Set_0_10V_StateView(AD As String)
        DUD_S_Min5.SelectedIndex = -1
        Select Case AD
            Case "D"
                DUD_S_Max5.Visible = False
                CB_SMS12.Visible = False
                DUD_S_Min5.Items.Clear()
                DUD_S_Min5.Items.Add("OFF")
                DUD_S_Min5.Items.Add("OPEN")
                DUD_S_Min5.Items.Add("CLOSED")
            Case "A"
                DUD_S_Max5.Visible = True
                CB_SMS12.Visible = True
                DUD_S_Min5.Items.Clear()
                DUD_S_Min5.Items.AddRange(DUD_S_Max5.Items)
        End Select
    End Sub
#End Region

End Class
