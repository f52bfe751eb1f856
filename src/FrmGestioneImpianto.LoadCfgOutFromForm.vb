' Copies the settings shown in the form's output-configuration panels into the late-bound object
' CfgOut, one section per panel. A section is written only when its panel is visible or
' InitDUD2Def is set, so members of hidden sections keep whatever value CfgOut already held. Check
' boxes are packed into bit masks, enable-plus-radio pairs become 0/1/2 codes, several combo
' indexes are combined arithmetically into one value, and reference-index combos go through
' GetIndRif. CfgOut is typed Object, so every member assignment is resolved at run time and a
' member the object lacks raises an exception there.
Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Members are set by name through late binding, so CfgOut's actual type decides the
    ''' conversions applied to the Decimal, Integer, Double and String values assigned here.
    ''' </summary>
    Private Sub LoadCfgOutFromForm(ByRef CfgOut As Object)
        Dim C_Gen As Byte
        Dim C_InputDGT_0 As Byte
        Dim C_InputDGT_n As Byte

        '-----------
        If Panel_Cons_Gen.Visible OrElse InitDUD2Def Then
            ' C_Gen packs eight flags, one per bit: bit 0 when the function combo is on index 1,
            ' bits 1 to 6 from the six check boxes, and bit 7 when the alarm combo is on index 1.
            ' Example: index 1 with CB_CG_St_Est and CB_CG_PO2 checked gives 1 Or 4 Or 32 = 37
            ' (&H25).
            C_Gen = 0
            If DUD_CG_Funz.SelectedIndex = 1 Then C_Gen = C_Gen Or &H1
            If CB_CG_St_Inv.Checked Then C_Gen = C_Gen Or &H2
            If CB_CG_St_Est.Checked Then C_Gen = C_Gen Or &H4
            If CB_CG_St_Int.Checked Then C_Gen = C_Gen Or &H8
            If CB_CG_PO1.Checked Then C_Gen = C_Gen Or &H10
            If CB_CG_PO2.Checked Then C_Gen = C_Gen Or &H20
            If CB_CG_PO3.Checked Then C_Gen = C_Gen Or &H40
            ' Only index 1 sets bit 7; any other index, including -1 when nothing is selected,
            ' leaves it clear.
            If DUD_C_Allarme.SelectedIndex = 1 Then C_Gen = C_Gen Or &H80
            CfgOut.C_Gen = C_Gen
            CfgOut.C_Gen_Isteresi_Tempo_Attivazione = NUD_CG_IstAtt.Value
            CfgOut.C_Gen_Isteresi_Tempo_Disattivazione = NUD_CG_IstDisatt.Value

        End If


        '-----------
        If Panel_Cons_DGT.Visible OrElse InitDUD2Def Then
            ' The mode is stored as the raw combo index; with no selection that index is -1.
            CfgOut.C_InputDGT = DUD_C_InputDGT.SelectedIndex
            ' Five check boxes fill bits 0 to 4, so bits 5 to 7 of this mask are always zero.
            ' Example: DGT1 and DGT3 checked give 1 Or 4 = 5.
            C_InputDGT_0 = 0
            If CB_DGT1_0.Checked Then C_InputDGT_0 = C_InputDGT_0 Or &H1
            If CB_DGT2_0.Checked Then C_InputDGT_0 = C_InputDGT_0 Or &H2
            If CB_DGT3_0.Checked Then C_InputDGT_0 = C_InputDGT_0 Or &H4
            If CB_DGT4_0.Checked Then C_InputDGT_0 = C_InputDGT_0 Or &H8
            If CB_DGT5_0.Checked Then C_InputDGT_0 = C_InputDGT_0 Or &H10
            CfgOut.C_InputDGT_0 = C_InputDGT_0

            ' Same five-bit layout as the mask above, built from the second row of check boxes.
            C_InputDGT_n = 0
            If CB_DGT1_n.Checked Then C_InputDGT_n = C_InputDGT_n Or &H1
            If CB_DGT2_n.Checked Then C_InputDGT_n = C_InputDGT_n Or &H2
            If CB_DGT3_n.Checked Then C_InputDGT_n = C_InputDGT_n Or &H4
            If CB_DGT4_n.Checked Then C_InputDGT_n = C_InputDGT_n Or &H8
            If CB_DGT5_n.Checked Then C_InputDGT_n = C_InputDGT_n Or &H10
            CfgOut.C_InputDGT_n = C_InputDGT_n

            CfgOut.C_InputDGT_IndRif = NUD_IndRif_DGT.Value
        End If

        '-----------
        If Panel_Cons_SogliaT.Visible OrElse InitDUD2Def Then
            CfgOut.C_SogliaTemp = DUD_C_SogliaT.SelectedIndex
            CfgOut.C_SogliaTemp_IndRif = NUD_SogliaT_IndRif.Value
            CfgOut.C_SogliaTemp_Isteresi = NUD_SogliaT_Isteresi.Value

            ' Each probe limit is coded 0 when its check box is cleared, 1 when the upper-limit
            ' radio is selected and 2 otherwise.
            If (CB_SogliaT_PT1.Checked = False) Then
                CfgOut.C_SogliaTemp_LimPT1 = 0
            ElseIf (RB_SogliaT_PT1_Sup.Checked) Then
                CfgOut.C_SogliaTemp_LimPT1 = 1
            Else
                CfgOut.C_SogliaTemp_LimPT1 = 2
            End If
            ' The temperature is written even when the limit is disabled, so the value survives in
            ' CfgOut.
            CfgOut.C_SogliaTemp_TempPT1 = NUD_SogliaT_Temp_PT1.Value

            If (CB_SogliaT_PT2.Checked = False) Then
                CfgOut.C_SogliaTemp_LimPT2 = 0
            ElseIf (RB_SogliaT_PT2_Sup.Checked) Then
                CfgOut.C_SogliaTemp_LimPT2 = 1
            Else
                CfgOut.C_SogliaTemp_LimPT2 = 2
            End If
            CfgOut.C_SogliaTemp_TempPT2 = NUD_SogliaT_Temp_PT2.Value

            If (CB_SogliaT_PT3.Checked = False) Then
                CfgOut.C_SogliaTemp_LimPT3 = 0
            ElseIf (RB_SogliaT_PT3_Sup.Checked) Then
                CfgOut.C_SogliaTemp_LimPT3 = 1
            Else
                CfgOut.C_SogliaTemp_LimPT3 = 2
            End If
            CfgOut.C_SogliaTemp_TempPT3 = NUD_SogliaT_Temp_PT3.Value

            If (CB_SogliaT_NTC.Checked = False) Then
                CfgOut.C_SogliaTemp_LimNTC = 0
            ElseIf (RB_SogliaT_NTC_Sup.Checked) Then
                CfgOut.C_SogliaTemp_LimNTC = 1
            Else
                CfgOut.C_SogliaTemp_LimNTC = 2
            End If
            CfgOut.C_SogliaTemp_TempNTC = NUD_SogliaT_Temp_NTC.Value

            ' The _E probes repeat the same 0/1/2 coding with their own controls.
            If (CB_SogliaT_PT1_E.Checked = False) Then
                CfgOut.C_SogliaTemp_LimPT1_E = 0
            ElseIf (RB_SogliaT_PT1_Sup_E.Checked) Then
                CfgOut.C_SogliaTemp_LimPT1_E = 1
            Else
                CfgOut.C_SogliaTemp_LimPT1_E = 2
            End If
            CfgOut.C_SogliaTemp_TempPT1_E = NUD_SogliaT_Temp_PT1_E.Value

            If (CB_SogliaT_PT2_E.Checked = False) Then
                CfgOut.C_SogliaTemp_LimPT2_E = 0
            ElseIf (RB_SogliaT_PT2_Sup_E.Checked) Then
                CfgOut.C_SogliaTemp_LimPT2_E = 1
            Else
                CfgOut.C_SogliaTemp_LimPT2_E = 2
            End If
            CfgOut.C_SogliaTemp_TempPT2_E = NUD_SogliaT_Temp_PT2_E.Value

            If (CB_SogliaT_PT3_E.Checked = False) Then
                CfgOut.C_SogliaTemp_LimPT3_E = 0
            ElseIf (RB_SogliaT_PT3_Sup_E.Checked) Then
                CfgOut.C_SogliaTemp_LimPT3_E = 1
            Else
                CfgOut.C_SogliaTemp_LimPT3_E = 2
            End If
            CfgOut.C_SogliaTemp_TempPT3_E = NUD_SogliaT_Temp_PT3_E.Value

            If (CB_SogliaT_NTC_E.Checked = False) Then
                CfgOut.C_SogliaTemp_LimNTC_E = 0
            ElseIf (RB_SogliaT_NTC_Sup_E.Checked) Then
                CfgOut.C_SogliaTemp_LimNTC_E = 1
            Else
                CfgOut.C_SogliaTemp_LimNTC_E = 2
            End If
            CfgOut.C_SogliaTemp_TempNTC_E = NUD_SogliaT_Temp_NTC_E.Value

            ' The EXT probe follows the same 0/1/2 coding as the probes above.
            If (CB_SogliaT_EXT.Checked = False) Then
                CfgOut.C_SogliaTemp_LimEXT = 0
            ElseIf (RB_SogliaT_EXT_Sup.Checked) Then
                CfgOut.C_SogliaTemp_LimEXT = 1
            Else
                CfgOut.C_SogliaTemp_LimEXT = 2
            End If
            CfgOut.C_SogliaTemp_TempEXT = NUD_SogliaT_Temp_EXT.Value
        End If

        '--------------
        If Panel_Cons_DeltaT.Visible OrElse InitDUD2Def Then
            CfgOut.C_DeltaTemp = DUD_C_DeltaT.SelectedIndex
            ' The reference index is not the raw combo index but the value GetIndRif returns for
            ' it.
            CfgOut.C_DeltaTemp_IndRif = GetIndRif(DUD_DeT_IndRif.SelectedIndex)
            CfgOut.C_DeltaTemp_Isteresi = NUD_DeT_Isteresi.Value
            CfgOut.C_DeltaTemp_SondaA = DUD_DeT_SondaA.SelectedIndex
            CfgOut.C_DeltaTemp_SondaB = DUD_DeT_SondaB.SelectedIndex
            CfgOut.C_DeltaTemp_Diff = NUD_DeT_Diff.Value
            ' Unlike the threshold codes above there is no disabled state here: 0 when the upper
            ' radio is selected, otherwise 1.
            If RB_DeT_Sup.Checked Then
                CfgOut.C_DeltaTemp_Diff_Lim = 0
            Else
                CfgOut.C_DeltaTemp_Diff_Lim = 1
            End If
        End If

        '--------------
        If Panel_Cons_SogliaAn.Visible OrElse InitDUD2Def Then
            CfgOut.C_SogliaSgnAn = DUD_C_SogliaSgnAn.SelectedIndex
            CfgOut.C_SogliaSgnAn_IndRif = GetIndRif(DUD_SogliaSgnAn_IndRif.SelectedIndex)
            CfgOut.C_SogliaSgnAn_Isteresi = NUD_SogliaSgnAn_Isteresi.Value
            CfgOut.C_SogliaSgnAn_In = DUD_SogliaSgnAn_In.SelectedIndex
            CfgOut.C_SogliaSgnAn_Val = NUD_SogliaSgnAn_ValLim.Value
            ' Same two-value coding as the delta limit: 0 for the upper radio, 1 otherwise.
            If RB_SogliaSgnAn_Sup.Checked Then
                CfgOut.C_SogliaSgnAn_Val_Lim = 0
            Else
                CfgOut.C_SogliaSgnAn_Val_Lim = 1
            End If
        End If
        '--------------
        If Panel_Cons_RichiestaN.Visible OrElse InitDUD2Def Then
            ' Stores the mode index together with its min and max spinner values; nothing here
            ' checks that min is below max.
            CfgOut.C_OutBririzo = DUD_C_OutBririzo.SelectedIndex
            CfgOut.C_OutBririzo_Min = NUD_OutBririzo_min.Value
            CfgOut.C_OutBririzo_Max = NUD_OutBririzo_max.Value
        End If
        '--------------
        If Panel_Cons_Mod.Visible OrElse InitDUD2Def Then
            CfgOut.C_OutMod = DUD_C_OutMod.SelectedIndex
            CfgOut.C_OutMod_IndRif = GetIndRif(DUD_OutMod_IndRif.SelectedIndex)
            CfgOut.C_OutMod_SondaA = DUD_OutMod_SondaA.SelectedIndex
            CfgOut.C_OutMod_SondaB = DUD_OutMod_SondaB.SelectedIndex
            CfgOut.C_OutMod_DeltaMin = NUD_OutMod_DiffMin.Value
            CfgOut.C_OutMod_DeltaMax = NUD_OutMod_DiffMax.Value
            CfgOut.C_OutMod_ModStart = NUD_OutMod_ModStart.Value
        End If
        '--------------
        If Panel_Cons_ValvMix.Visible OrElse InitDUD2Def Then
            ' Three combo indexes are combined into one value with weights 1, 8 and 32, so they
            ' land in separate bit fields while the first stays below 8 and the second below 4.
            ' Example: indexes 2, 1 and 2 give 2 + 8 + 64 = 74. The .0 factors make the sum a
            ' Double before it is assigned.
            CfgOut.C_ValvMix = DUD_C_OutValvMix.SelectedIndex + (DUD_OutValvMix_Consensi_PS.SelectedIndex * 8.0) + _
                (DUD_OutValvMix_InputDGT.SelectedIndex * 32.0)
            ' Probe indexes 0 to 3 go straight into bits 4 and 5; indexes 4 and up are shifted
            ' back by 4 and bit 7 (value 128) is added to mark the second group.
            If (DUD_OutValvMix_SondaRif.SelectedIndex <= 3) Then
                CfgOut.C_ValvMix_TipoFunz = (DUD_OutValvMix_ProgrOrario.SelectedIndex) + (DUD_OutValvMix_TipoFunz.SelectedIndex * 4.0) + _
                    (DUD_OutValvMix_SondaRif.SelectedIndex * 16.0)
            Else
                ' Example: ProgrOrario 1, TipoFunz 2 and SondaRif 5 give 1 + 8 + (5 - 4) * 16 +
                ' 128 = 153.
                CfgOut.C_ValvMix_TipoFunz = (DUD_OutValvMix_ProgrOrario.SelectedIndex) + (DUD_OutValvMix_TipoFunz.SelectedIndex * 4.0) + _
                    ((DUD_OutValvMix_SondaRif.SelectedIndex - 4) * 16.0) + 128
            End If
            CfgOut.C_ValvMix_IndSondaRif = GetIndRif(DUD_OutValvMix_IndSondaRif.SelectedIndex)
            ' The displayed text is stored here, not the selected index, so the string goes
            ' through late-bound conversion to the member's type.
            CfgOut.C_ValvMix_RichiestaCaldaia = DUD_OutValvMix_RichCald.Text
            CfgOut.C_ValvMix_Delta = NUD_OutValvMix_DiffCald.Value
            CfgOut.C_ValvMix_Caldo_PuntoFissoRidotto = NUD__OutValvMix_C_PFR.Value
            CfgOut.C_ValvMix_Caldo_PuntoFissoComfort = NUD__OutValvMix_C_PFC.Value
            ' The climate curve is likewise taken from the combo's text rather than its index.
            CfgOut.C_ValvMix_Caldo_CurvaClimatica = DUD__OutValvMix_C_CurvaClimatica.Text
            CfgOut.C_ValvMix_Caldo_TempClimRidotto = NUD__OutValvMix_C_TCR.Value
            CfgOut.C_ValvMix_Caldo_TempClimComfort = NUD__OutValvMix_C_TCC.Value
            CfgOut.C_ValvMix_Caldo_LimMaxCalc = NUD__OutValvMix_C_LMaxC.Value
            CfgOut.C_ValvMix_Caldo_LimMinCalc = NUD__OutValvMix_C_LMinC.Value

            ' The cooling parameters mirror the heating block above, read from the F-suffixed
            ' controls.
            CfgOut.C_ValvMix_Freddo_PuntoFissoRidotto = NUD__OutValvMix_F_PFR.Value
            CfgOut.C_ValvMix_Freddo_PuntoFissoComfort = NUD__OutValvMix_F_PFC.Value
            CfgOut.C_ValvMix_Freddo_CurvaClimatica = DUD__OutValvMix_F_CurvaClimatica.Text
            CfgOut.C_ValvMix_Freddo_TempClimRidotto = NUD__OutValvMix_F_TCR.Value
            CfgOut.C_ValvMix_Freddo_TempClimComfort = NUD__OutValvMix_F_TCC.Value
            CfgOut.C_ValvMix_Freddo_LimMaxCalc = NUD__OutValvMix_F_LMaxC.Value
            CfgOut.C_ValvMix_Freddo_LimMinCalc = NUD__OutValvMix_F_LMinC.Value

            ' The sampling period, PID gains, stroke and three-point values are copied unchanged
            ' from their spinners.
            CfgOut.C_ValvMix_PeriodoCamp = NUD_OutValvMix_PerCamp.Value
            CfgOut.C_ValvMix_PidP = NUD_OutValvMix_PidP.Value
            CfgOut.C_ValvMix_PidI = NUD_OutValvMix_PidI.Value
            CfgOut.C_ValvMix_PidD = NUD_OutValvMix_PidD.Value
            CfgOut.C_ValvMix_Corsa = NUD_OutValvMix_Corsa.Value
            CfgOut.C_ValvMix_3pt = NUD_OutValvMix_3pt.Value
        End If
        '--------------
        If Panel_Cons_PropAn.Visible OrElse InitDUD2Def Then
            ' Same layout as the modulation section: mode index, reference index through
            ' GetIndRif, two probe indexes and a min/max delta pair.
            CfgOut.C_OutPropInAn = DUD_C_Out_Prop_In_An.SelectedIndex
            CfgOut.C_OutPropInAn_IndRif = GetIndRif(DUD_Out_Prop_In_An_IndRif.SelectedIndex)
            CfgOut.C_OutPropInAn_SondaA = DUD_Out_Prop_In_An_SondaA.SelectedIndex
            CfgOut.C_OutPropInAn_SondaB = DUD_Out_Prop_In_An_SondaB.SelectedIndex
            CfgOut.C_OutPropInAn_DeltaMin = NUD_Out_Prop_In_An_DeltaMin.Value
            CfgOut.C_OutPropInAn_DeltaMax = NUD_Out_Prop_In_An_DeltaMax.Value
        End If
        '--------------
        If Panel_Cons_PropN.Visible OrElse InitDUD2Def Then
            ' The min and max index values and the min and max output values are copied as set,
            ' with no ordering check between each pair.
            CfgOut.C_OutPropBririzo = DUD_C_Out_Prop_Bririzo.SelectedIndex
            CfgOut.C_OutPropBririzo_IndMin = NUD_Out_Prop_Bririzo_ModMin.Value
            CfgOut.C_OutPropBririzo_IndMax = NUD_Out_Prop_Bririzo_ModMax.Value
            CfgOut.C_OutPropBririzo_OutMin = NUD_Out_Prop_Bririzo_OutMin.Value
            CfgOut.C_OutPropBririzo_OutMax = NUD_Out_Prop_Bririzo_OutMax.Value
        End If

    End Sub

End Class
