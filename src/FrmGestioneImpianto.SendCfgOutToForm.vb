Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserisco le righe di configurazione (generale e delle 7 uscite) se le tabelle sono vuote
    ''' </summary>
    Private Sub InsertRowConf()
        ' Each call adds a default row only to an empty table, so ButtonOF_Click can write into
        ' row 0 of all eight tables right after this call, even on first use.
        InsertRowConf(DS_Row_CfgGen, "")
        InsertRowConf(DS_Row_CfgOutP1, "P1")
        InsertRowConf(DS_Row_CfgOutP2, "P2")
        InsertRowConf(DS_Row_CfgOutPM, "PM")
        InsertRowConf(DS_Row_CfgOutV1, "V1")
        InsertRowConf(DS_Row_CfgOutV2, "V2")
        InsertRowConf(DS_Row_CfgOut0_10V, "0_10V")
        InsertRowConf(DS_Row_CfgOut4_20mA, "4_20mA")
    End Sub

    ''' <summary>
    ''' A table that already holds rows is left untouched, so this never adds a second row. An empty
    ''' table gets exactly one row.
    ''' </summary>
    Private Sub InsertRowConf(ByVal T As DataTable, ByVal Out As String)
        If T.Rows.Count <> 0 Then Exit Sub
        Dim R As DataRow = T.NewRow
        For Each C As DataColumn In T.Columns
            ' String columns get an empty string and every other column gets 0, so the new row has
            ' no DBNull values before the file's values are copied over it.
            If C.DataType Is GetType(String) Then R(C) = "" Else R(C) = 0
        Next
        ' The tag is written only when the table has an Out column. The empty tag passed for the
        ' general table has no effect if that table lacks the column.
        If T.Columns.Contains("Out") Then R("Out") = Out
        T.Rows.Add(R)
    End Sub

    ''' <summary>
    ''' Forzatura della PM: CLOSED/OPEN per la pompa on/off, valori in % per la pompa modulante
    ''' </summary>
    Private Sub SetForzOutPM()
        ' Mode 0 needs the two-item CLOSED/OPEN list, and any other mode needs the 101-item
        ' percentage list. Each branch rebuilds the list only when the current item count shows
        ' the other list is loaded, so an existing selection survives repeated calls in the same
        ' mode.
        If CfgOutPM.C_OutMod = 0 Then
            If DUD_Forz_PM.Items.Count = 2 Then Exit Sub
            DUD_Forz_PM.Items.Clear()
            DUD_Forz_PM.Items.Add("CLOSED")
            DUD_Forz_PM.Items.Add("OPEN")
            DUD_Forz_PM.SelectedIndex = 0
        Else
            ' Only a two-item list is replaced here. A list with any other count, including an
            ' empty one, is left as it is.
            If DUD_Forz_PM.Items.Count <> 2 Then Exit Sub
            DUD_Forz_PM.Items.Clear()
            For v As Integer = 100 To 0 Step -1
                DUD_Forz_PM.Items.Add(v & " %")
            Next
            ' Items run from "100 %" at index 0 down to "0 %" at index 100, so the index is 100
            ' minus the value. ModStart 30 selects index 70, which is "30 %". A value above 100 is
            ' capped and selects "100 %".
            DUD_Forz_PM.SelectedIndex = 100 - Math.Min(CInt(CfgOutPM.C_OutMod_ModStart), 100)
        End If
    End Sub

    ''' <summary>
    ''' Read-only boxes are shaded Lavender and editable ones White, so the colour follows the box's
    ''' ReadOnly state each time this runs.
    ''' </summary>
    Private Sub TB_Color(ByVal sender As Object, ByVal e As System.EventArgs)
        If CType(sender, TextBox).ReadOnly Then
            CType(sender, TextBox).BackColor = Color.Lavender
        Else
            CType(sender, TextBox).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Visualizza su form la configurazione di un'uscita (inverso di LoadCfgOutFromForm)
    ''' </summary>
    Private Sub SendCfgOutToForm(ByVal CfgOut As TipoCfgOut)
        ' C_Gen packs one flag per bit. Bit 0 is the function, bits 1 to 6 drive six checkboxes
        ' and bit 7 is the alarm choice as 0 or 1. For &H85, the function is 1, only CB_CG_St_Est
        ' is checked, and the alarm is 1.
        CC(DUD_CG_Funz, CInt(CfgOut.C_Gen And &H1))
        CB_CG_St_Inv.Checked = (CfgOut.C_Gen And &H2) <> 0
        CB_CG_St_Est.Checked = (CfgOut.C_Gen And &H4) <> 0
        CB_CG_St_Int.Checked = (CfgOut.C_Gen And &H8) <> 0
        CB_CG_PO1.Checked = (CfgOut.C_Gen And &H10) <> 0
        CB_CG_PO2.Checked = (CfgOut.C_Gen And &H20) <> 0
        CB_CG_PO3.Checked = (CfgOut.C_Gen And &H40) <> 0
        CC(DUD_C_Allarme, If((CfgOut.C_Gen And &H80) <> 0, 1, 0))
        CC(NUD_CG_IstAtt, CfgOut.C_Gen_Isteresi_Tempo_Attivazione)
        CC(NUD_CG_IstDisatt, CfgOut.C_Gen_Isteresi_Tempo_Disattivazione)

        CC(DUD_C_InputDGT, CInt(CfgOut.C_InputDGT))
        ' C_InputDGT_0 and C_InputDGT_n each use bits 0 to 4, one per digital input from 1 to 5.
        ' Higher bits are not shown on the form.
        CB_DGT1_0.Checked = (CfgOut.C_InputDGT_0 And &H1) <> 0
        CB_DGT2_0.Checked = (CfgOut.C_InputDGT_0 And &H2) <> 0
        CB_DGT3_0.Checked = (CfgOut.C_InputDGT_0 And &H4) <> 0
        CB_DGT4_0.Checked = (CfgOut.C_InputDGT_0 And &H8) <> 0
        CB_DGT5_0.Checked = (CfgOut.C_InputDGT_0 And &H10) <> 0
        CB_DGT1_n.Checked = (CfgOut.C_InputDGT_n And &H1) <> 0
        CB_DGT2_n.Checked = (CfgOut.C_InputDGT_n And &H2) <> 0
        CB_DGT3_n.Checked = (CfgOut.C_InputDGT_n And &H4) <> 0
        CB_DGT4_n.Checked = (CfgOut.C_InputDGT_n And &H8) <> 0
        CB_DGT5_n.Checked = (CfgOut.C_InputDGT_n And &H10) <> 0
        CC(NUD_IndRif_DGT, CfgOut.C_InputDGT_IndRif)

        CC(DUD_C_SogliaT, CInt(CfgOut.C_SogliaTemp))
        CC(NUD_SogliaT_IndRif, CfgOut.C_SogliaTemp_IndRif)
        CC(NUD_SogliaT_Isteresi, CfgOut.C_SogliaTemp_Isteresi)
        ' The same helper fills the checkbox, both radio buttons and the temperature for each of
        ' the nine probes: PT1 to PT3, NTC, their _E counterparts and EXT.
        SetLimSogliaT(CfgOut.C_SogliaTemp_LimPT1, CfgOut.C_SogliaTemp_TempPT1, CB_SogliaT_PT1, RB_SogliaT_PT1_Sup, RB_SogliaT_PT1_Inf, NUD_SogliaT_Temp_PT1)
        SetLimSogliaT(CfgOut.C_SogliaTemp_LimPT2, CfgOut.C_SogliaTemp_TempPT2, CB_SogliaT_PT2, RB_SogliaT_PT2_Sup, RB_SogliaT_PT2_Inf, NUD_SogliaT_Temp_PT2)
        SetLimSogliaT(CfgOut.C_SogliaTemp_LimPT3, CfgOut.C_SogliaTemp_TempPT3, CB_SogliaT_PT3, RB_SogliaT_PT3_Sup, RB_SogliaT_PT3_Inf, NUD_SogliaT_Temp_PT3)
        SetLimSogliaT(CfgOut.C_SogliaTemp_LimNTC, CfgOut.C_SogliaTemp_TempNTC, CB_SogliaT_NTC, RB_SogliaT_NTC_Sup, RB_SogliaT_NTC_Inf, NUD_SogliaT_Temp_NTC)
        SetLimSogliaT(CfgOut.C_SogliaTemp_LimPT1_E, CfgOut.C_SogliaTemp_TempPT1_E, CB_SogliaT_PT1_E, RB_SogliaT_PT1_Sup_E, RB_SogliaT_PT1_Inf_E, NUD_SogliaT_Temp_PT1_E)
        SetLimSogliaT(CfgOut.C_SogliaTemp_LimPT2_E, CfgOut.C_SogliaTemp_TempPT2_E, CB_SogliaT_PT2_E, RB_SogliaT_PT2_Sup_E, RB_SogliaT_PT2_Inf_E, NUD_SogliaT_Temp_PT2_E)
        SetLimSogliaT(CfgOut.C_SogliaTemp_LimPT3_E, CfgOut.C_SogliaTemp_TempPT3_E, CB_SogliaT_PT3_E, RB_SogliaT_PT3_Sup_E, RB_SogliaT_PT3_Inf_E, NUD_SogliaT_Temp_PT3_E)
        SetLimSogliaT(CfgOut.C_SogliaTemp_LimNTC_E, CfgOut.C_SogliaTemp_TempNTC_E, CB_SogliaT_NTC_E, RB_SogliaT_NTC_Sup_E, RB_SogliaT_NTC_Inf_E, NUD_SogliaT_Temp_NTC_E)
        SetLimSogliaT(CfgOut.C_SogliaTemp_LimEXT, CfgOut.C_SogliaTemp_TempEXT, CB_SogliaT_EXT, RB_SogliaT_EXT_Sup, RB_SogliaT_EXT_Inf, NUD_SogliaT_Temp_EXT)

        CC(DUD_C_DeltaT, CInt(CfgOut.C_DeltaTemp))
        CC(DUD_DeT_IndRif, CInt(SetIndRif(CfgOut.C_DeltaTemp_IndRif)))
        CC(NUD_DeT_Isteresi, CfgOut.C_DeltaTemp_Isteresi)
        CC(DUD_DeT_SondaA, CInt(CfgOut.C_DeltaTemp_SondaA))
        CC(DUD_DeT_SondaB, CInt(CfgOut.C_DeltaTemp_SondaB))
        CC(NUD_DeT_Diff, CfgOut.C_DeltaTemp_Diff)
        ' A limit of 0 selects the upper radio button and any non-zero value selects the lower
        ' one, so exactly one of the pair is checked.
        RB_DeT_Sup.Checked = (CfgOut.C_DeltaTemp_Diff_Lim = 0)
        RB_DeT_Inf.Checked = (CfgOut.C_DeltaTemp_Diff_Lim <> 0)

        CC(DUD_C_SogliaSgnAn, CInt(CfgOut.C_SogliaSgnAn))
        CC(DUD_SogliaSgnAn_IndRif, CInt(SetIndRif(CfgOut.C_SogliaSgnAn_IndRif)))
        CC(NUD_SogliaSgnAn_Isteresi, CfgOut.C_SogliaSgnAn_Isteresi)
        CC(DUD_SogliaSgnAn_In, CInt(CfgOut.C_SogliaSgnAn_In))
        CC(NUD_SogliaSgnAn_ValLim, CfgOut.C_SogliaSgnAn_Val)
        ' As with the delta limit, 0 means upper and any other value means lower.
        RB_SogliaSgnAn_Sup.Checked = (CfgOut.C_SogliaSgnAn_Val_Lim = 0)
        RB_SogliaSgnAn_Inf.Checked = (CfgOut.C_SogliaSgnAn_Val_Lim <> 0)

        CC(DUD_C_OutBririzo, CInt(CfgOut.C_OutBririzo))
        CC(NUD_OutBririzo_min, CfgOut.C_OutBririzo_Min)
        CC(NUD_OutBririzo_max, CfgOut.C_OutBririzo_Max)

        CC(DUD_C_OutMod, CInt(CfgOut.C_OutMod))
        CC(DUD_OutMod_IndRif, CInt(SetIndRif(CfgOut.C_OutMod_IndRif)))
        CC(DUD_OutMod_SondaA, CInt(CfgOut.C_OutMod_SondaA))
        CC(DUD_OutMod_SondaB, CInt(CfgOut.C_OutMod_SondaB))
        CC(NUD_OutMod_DiffMin, CfgOut.C_OutMod_DeltaMin)
        CC(NUD_OutMod_DiffMax, CfgOut.C_OutMod_DeltaMax)
        CC(NUD_OutMod_ModStart, CfgOut.C_OutMod_ModStart)

        ' C_ValvMix: modo (bit 0-2), consenso PS (bit 3-4), ingresso digitale (bit 5-7)
        CC(DUD_C_OutValvMix, CInt(CfgOut.C_ValvMix And &H7))
        ' For C_ValvMix = 45, the mode is 45 And 7 = 5, the PS consent is (45 \ 8) And 3 = 1 and
        ' the digital input is 45 \ 32 = 1.
        CC(DUD_OutValvMix_Consensi_PS, CInt((CfgOut.C_ValvMix \ 8) And &H3))
        CC(DUD_OutValvMix_InputDGT, CInt(CfgOut.C_ValvMix \ 32))
        ' C_ValvMix_TipoFunz: programma orario (bit 0-1), tipo funz. (bit 2-3), sonda rif. (bit 4-6, bit 7 = secondo gruppo)
        CC(DUD_OutValvMix_ProgrOrario, CInt(CfgOut.C_ValvMix_TipoFunz And &H3))
        CC(DUD_OutValvMix_TipoFunz, CInt((CfgOut.C_ValvMix_TipoFunz \ 4) And &H3))
        ' The reference probe is bits 4 to 6, plus 4 when bit 7 is set. For C_ValvMix_TipoFunz =
        ' &HB6 (182), the time program is 2 and the function type is (182 \ 4) And 3 = 1. The
        ' probe is ((182 \ 16) And 7) + 4 = 3 + 4 = 7.
        CC(DUD_OutValvMix_SondaRif, CInt(((CfgOut.C_ValvMix_TipoFunz \ 16) And &H7) + If((CfgOut.C_ValvMix_TipoFunz And &H80) <> 0, 4, 0)))
        CC(DUD_OutValvMix_IndSondaRif, CInt(SetIndRif(CfgOut.C_ValvMix_IndSondaRif)))
        CC(DUD_OutValvMix_RichCald, CStr(CfgOut.C_ValvMix_RichiestaCaldaia))
        CC(NUD_OutValvMix_DiffCald, CfgOut.C_ValvMix_Delta)
        CC(NUD__OutValvMix_C_PFR, CfgOut.C_ValvMix_Caldo_PuntoFissoRidotto)
        CC(NUD__OutValvMix_C_PFC, CfgOut.C_ValvMix_Caldo_PuntoFissoComfort)
        CC(DUD__OutValvMix_C_CurvaClimatica, CStr(CfgOut.C_ValvMix_Caldo_CurvaClimatica))
        CC(NUD__OutValvMix_C_TCR, CfgOut.C_ValvMix_Caldo_TempClimRidotto)
        CC(NUD__OutValvMix_C_TCC, CfgOut.C_ValvMix_Caldo_TempClimComfort)
        CC(NUD__OutValvMix_C_LMaxC, CfgOut.C_ValvMix_Caldo_LimMaxCalc)
        CC(NUD__OutValvMix_C_LMinC, CfgOut.C_ValvMix_Caldo_LimMinCalc)
        CC(NUD__OutValvMix_F_PFR, CfgOut.C_ValvMix_Freddo_PuntoFissoRidotto)
        CC(NUD__OutValvMix_F_PFC, CfgOut.C_ValvMix_Freddo_PuntoFissoComfort)
        CC(DUD__OutValvMix_F_CurvaClimatica, CStr(CfgOut.C_ValvMix_Freddo_CurvaClimatica))
        CC(NUD__OutValvMix_F_TCR, CfgOut.C_ValvMix_Freddo_TempClimRidotto)
        CC(NUD__OutValvMix_F_TCC, CfgOut.C_ValvMix_Freddo_TempClimComfort)
        CC(NUD__OutValvMix_F_LMaxC, CfgOut.C_ValvMix_Freddo_LimMaxCalc)
        CC(NUD__OutValvMix_F_LMinC, CfgOut.C_ValvMix_Freddo_LimMinCalc)
        CC(NUD_OutValvMix_PerCamp, CfgOut.C_ValvMix_PeriodoCamp)
        CC(NUD_OutValvMix_PidP, CfgOut.C_ValvMix_PidP)
        CC(NUD_OutValvMix_PidI, CfgOut.C_ValvMix_PidI)
        CC(NUD_OutValvMix_PidD, CfgOut.C_ValvMix_PidD)
        CC(NUD_OutValvMix_Corsa, CfgOut.C_ValvMix_Corsa)
        CC(NUD_OutValvMix_3pt, CfgOut.C_ValvMix_3pt)

        CC(DUD_C_Out_Prop_In_An, CInt(CfgOut.C_OutPropInAn))
        CC(DUD_Out_Prop_In_An_IndRif, CInt(SetIndRif(CfgOut.C_OutPropInAn_IndRif)))
        CC(DUD_Out_Prop_In_An_SondaA, CInt(CfgOut.C_OutPropInAn_SondaA))
        CC(DUD_Out_Prop_In_An_SondaB, CInt(CfgOut.C_OutPropInAn_SondaB))
        CC(NUD_Out_Prop_In_An_DeltaMin, CfgOut.C_OutPropInAn_DeltaMin)
        CC(NUD_Out_Prop_In_An_DeltaMax, CfgOut.C_OutPropInAn_DeltaMax)

        CC(DUD_C_Out_Prop_Bririzo, CInt(CfgOut.C_OutPropBririzo))
        CC(NUD_Out_Prop_Bririzo_ModMin, CfgOut.C_OutPropBririzo_IndMin)
        CC(NUD_Out_Prop_Bririzo_ModMax, CfgOut.C_OutPropBririzo_IndMax)
        CC(NUD_Out_Prop_Bririzo_OutMin, CfgOut.C_OutPropBririzo_OutMin)
        CC(NUD_Out_Prop_Bririzo_OutMax, CfgOut.C_OutPropBririzo_OutMax)
    End Sub

    ''' <summary>
    ''' Limite di soglia: 0 sonda non controllata, 1 superiore, 2 inferiore
    ''' </summary>
    Private Sub SetLimSogliaT(ByVal Lim As Byte, ByVal Temp As Short, ByVal CB As CheckBox, ByVal RB_Sup As RadioButton, ByVal RB_Inf As RadioButton, ByVal NUD As NumericUpDown)
        ' The checkbox is ticked for any non-zero limit, but a radio button is checked only for 1
        ' or 2. Limit 0 leaves the box unticked and both radios clear. Any value above 2 ticks the
        ' box with neither radio checked.
        CB.Checked = (Lim <> 0)
        RB_Sup.Checked = (Lim = 1)
        RB_Inf.Checked = (Lim = 2)
        CC(NUD, Temp)
    End Sub

End Class
