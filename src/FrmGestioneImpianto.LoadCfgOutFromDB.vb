' Fills an output-configuration object from a database row by copying members with the same names
' one at a time. Which groups of settings are copied depends on the output kind held in Out, and
' the kind codes form overlapping sets. P1, P2, PM, V1 and V2 share the general, digital-input,
' temperature-threshold, temperature-difference, analog-threshold and min/max groups, and PM alone
' adds the modulation group. V1, V2, 0_10V and 4_20mA share the mixing-valve group, while 0_10V
' and 4_20mA alone add the two proportional groups. Members outside the chosen groups are never
' written, so they keep whatever the target held before the call.
Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Carica le configurazioni delle uscite da DB
    ''' </summary>
    Private Sub LoadCfgOutFromDB(ByRef CfgOut, ByRef DS_Row_CfgOut)
        ' Both parameters are untyped, so every member access here is late-bound and resolved only
        ' at run time. A member missing on either object raises an error when its line runs, and
        ' the assignments made before it stay in place. The two slave indexes and Out are copied
        ' for every output kind.
        CfgOut.IndSlave1 = DS_Row_CfgOut.IndSlave1
        CfgOut.IndSlave2 = DS_Row_CfgOut.IndSlave2
        ' Out must be copied before any of the tests below, because every test reads the kind from
        ' the target and not from the row. If the kind matches none of the listed codes, these
        ' three members are the only ones that change.
        CfgOut.Out = DS_Row_CfgOut.Out

        ' This is the shared block for the five on/off-style codes. Example: with Out = "PM", this
        ' test and the PM test below pass but the later two fail, so the target gets these six
        ' groups plus the modulation group and no valve or proportional settings.
        If CfgOut.Out = "P1" OrElse CfgOut.Out = "P2" OrElse CfgOut.Out = "PM" OrElse CfgOut.Out = "V1" OrElse CfgOut.Out = "V2" Then
            'C_Gen
            CfgOut.C_Gen = DS_Row_CfgOut.C_Gen
            CfgOut.C_Gen_Isteresi_Tempo_Attivazione = DS_Row_CfgOut.C_Gen_Isteresi_Tempo_Attivazione
            CfgOut.C_Gen_Isteresi_Tempo_Disattivazione = DS_Row_CfgOut.C_Gen_Isteresi_Tempo_Disattivazione

            'C_InputDGT
            CfgOut.C_InputDGT = DS_Row_CfgOut.C_InputDGT
            CfgOut.C_InputDGT_0 = DS_Row_CfgOut.C_InputDGT_0
            CfgOut.C_InputDGT_n = DS_Row_CfgOut.C_InputDGT_n
            CfgOut.C_InputDGT_IndRif = DS_Row_CfgOut.C_InputDGT_IndRif

            'C_SogliaTemp
            CfgOut.C_SogliaTemp = DS_Row_CfgOut.C_SogliaTemp
            ' Each Lim member is copied together with its Temp partner: PT1, PT2, PT3 and NTC,
            ' then their _E counterparts, then EXT. Adding a probe pair means adding both of its
            ' lines here.
            CfgOut.C_SogliaTemp_IndRif = DS_Row_CfgOut.C_SogliaTemp_IndRif
            CfgOut.C_SogliaTemp_Isteresi = DS_Row_CfgOut.C_SogliaTemp_Isteresi
            CfgOut.C_SogliaTemp_LimPT1 = DS_Row_CfgOut.C_SogliaTemp_LimPT1
            CfgOut.C_SogliaTemp_TempPT1 = DS_Row_CfgOut.C_SogliaTemp_TempPT1
            CfgOut.C_SogliaTemp_LimPT2 = DS_Row_CfgOut.C_SogliaTemp_LimPT2
            CfgOut.C_SogliaTemp_TempPT2 = DS_Row_CfgOut.C_SogliaTemp_TempPT2
            CfgOut.C_SogliaTemp_LimPT3 = DS_Row_CfgOut.C_SogliaTemp_LimPT3
            CfgOut.C_SogliaTemp_TempPT3 = DS_Row_CfgOut.C_SogliaTemp_TempPT3
            CfgOut.C_SogliaTemp_LimNTC = DS_Row_CfgOut.C_SogliaTemp_LimNTC
            CfgOut.C_SogliaTemp_TempNTC = DS_Row_CfgOut.C_SogliaTemp_TempNTC
            CfgOut.C_SogliaTemp_LimPT1_E = DS_Row_CfgOut.C_SogliaTemp_LimPT1_E
            CfgOut.C_SogliaTemp_TempPT1_E = DS_Row_CfgOut.C_SogliaTemp_TempPT1_E
            CfgOut.C_SogliaTemp_LimPT2_E = DS_Row_CfgOut.C_SogliaTemp_LimPT2_E
            CfgOut.C_SogliaTemp_TempPT2_E = DS_Row_CfgOut.C_SogliaTemp_TempPT2_E
            CfgOut.C_SogliaTemp_LimPT3_E = DS_Row_CfgOut.C_SogliaTemp_LimPT3_E
            CfgOut.C_SogliaTemp_TempPT3_E = DS_Row_CfgOut.C_SogliaTemp_TempPT3_E
            CfgOut.C_SogliaTemp_LimNTC_E = DS_Row_CfgOut.C_SogliaTemp_LimNTC_E
            CfgOut.C_SogliaTemp_TempNTC_E = DS_Row_CfgOut.C_SogliaTemp_TempNTC_E
            CfgOut.C_SogliaTemp_LimEXT = DS_Row_CfgOut.C_SogliaTemp_LimEXT
            CfgOut.C_SogliaTemp_TempEXT = DS_Row_CfgOut.C_SogliaTemp_TempEXT

            'C_DeltaTemp
            CfgOut.C_DeltaTemp = DS_Row_CfgOut.C_DeltaTemp
            CfgOut.C_DeltaTemp_IndRif = DS_Row_CfgOut.C_DeltaTemp_IndRif
            CfgOut.C_DeltaTemp_Isteresi = DS_Row_CfgOut.C_DeltaTemp_Isteresi
            CfgOut.C_DeltaTemp_SondaA = DS_Row_CfgOut.C_DeltaTemp_SondaA
            CfgOut.C_DeltaTemp_SondaB = DS_Row_CfgOut.C_DeltaTemp_SondaB
            CfgOut.C_DeltaTemp_Diff = DS_Row_CfgOut.C_DeltaTemp_Diff
            CfgOut.C_DeltaTemp_Diff_Lim = DS_Row_CfgOut.C_DeltaTemp_Diff_Lim

            'C_SogliaSgnAn
            CfgOut.C_SogliaSgnAn = DS_Row_CfgOut.C_SogliaSgnAn
            CfgOut.C_SogliaSgnAn_IndRif = DS_Row_CfgOut.C_SogliaSgnAn_IndRif
            CfgOut.C_SogliaSgnAn_Isteresi = DS_Row_CfgOut.C_SogliaSgnAn_Isteresi
            CfgOut.C_SogliaSgnAn_In = DS_Row_CfgOut.C_SogliaSgnAn_In
            CfgOut.C_SogliaSgnAn_Val = DS_Row_CfgOut.C_SogliaSgnAn_Val
            CfgOut.C_SogliaSgnAn_Val_Lim = DS_Row_CfgOut.C_SogliaSgnAn_Val_Lim

            'C_OutBririzo
            CfgOut.C_OutBririzo = DS_Row_CfgOut.C_OutBririzo
            CfgOut.C_OutBririzo_Min = DS_Row_CfgOut.C_OutBririzo_Min
            CfgOut.C_OutBririzo_Max = DS_Row_CfgOut.C_OutBririzo_Max

        End If

        ' Only PM reaches this block, so for P1, P2, V1 and V2 the modulation members keep their
        ' previous values.
        If CfgOut.Out = "PM" Then

            'C_OutMod
            CfgOut.C_OutMod = DS_Row_CfgOut.C_OutMod
            CfgOut.C_OutMod_IndRif = DS_Row_CfgOut.C_OutMod_IndRif
            CfgOut.C_OutMod_SondaA = DS_Row_CfgOut.C_OutMod_SondaA
            CfgOut.C_OutMod_SondaB = DS_Row_CfgOut.C_OutMod_SondaB
            CfgOut.C_OutMod_DeltaMin = DS_Row_CfgOut.C_OutMod_DeltaMin
            CfgOut.C_OutMod_DeltaMax = DS_Row_CfgOut.C_OutMod_DeltaMax
            CfgOut.C_OutMod_ModStart = DS_Row_CfgOut.C_OutMod_ModStart
        End If

        ' V1 and V2 pass both this test and the first one, so they get the general groups and the
        ' valve group. 0_10V and 4_20mA skip the first block and get only this valve group and the
        ' proportional groups further down.
        If CfgOut.Out = "V1" OrElse CfgOut.Out = "V2" OrElse CfgOut.Out = "0_10V" OrElse CfgOut.Out = "4_20mA" Then
            'C_ValvMix
            CfgOut.C_ValvMix = DS_Row_CfgOut.C_ValvMix
            CfgOut.C_ValvMix_TipoFunz = DS_Row_CfgOut.C_ValvMix_TipoFunz
            CfgOut.C_ValvMix_Delta = DS_Row_CfgOut.C_ValvMix_Delta
            CfgOut.C_ValvMix_Caldo_PuntoFissoRidotto = DS_Row_CfgOut.C_ValvMix_Caldo_PuntoFissoRidotto
            CfgOut.C_ValvMix_Caldo_PuntoFissoComfort = DS_Row_CfgOut.C_ValvMix_Caldo_PuntoFissoComfort
            CfgOut.C_ValvMix_Caldo_CurvaClimatica = DS_Row_CfgOut.C_ValvMix_Caldo_CurvaClimatica
            CfgOut.C_ValvMix_Caldo_TempClimRidotto = DS_Row_CfgOut.C_ValvMix_Caldo_TempClimRidotto
            CfgOut.C_ValvMix_Caldo_TempClimComfort = DS_Row_CfgOut.C_ValvMix_Caldo_TempClimComfort
            CfgOut.C_ValvMix_Caldo_LimMaxCalc = DS_Row_CfgOut.C_ValvMix_Caldo_LimMaxCalc
            CfgOut.C_ValvMix_Caldo_LimMinCalc = DS_Row_CfgOut.C_ValvMix_Caldo_LimMinCalc
            CfgOut.C_ValvMix_Freddo_PuntoFissoRidotto = DS_Row_CfgOut.C_ValvMix_Freddo_PuntoFissoRidotto
            CfgOut.C_ValvMix_Freddo_PuntoFissoComfort = DS_Row_CfgOut.C_ValvMix_Freddo_PuntoFissoComfort
            CfgOut.C_ValvMix_Freddo_CurvaClimatica = DS_Row_CfgOut.C_ValvMix_Freddo_CurvaClimatica
            CfgOut.C_ValvMix_Freddo_TempClimRidotto = DS_Row_CfgOut.C_ValvMix_Freddo_TempClimRidotto
            CfgOut.C_ValvMix_Freddo_TempClimComfort = DS_Row_CfgOut.C_ValvMix_Freddo_TempClimComfort
            CfgOut.C_ValvMix_Freddo_LimMaxCalc = DS_Row_CfgOut.C_ValvMix_Freddo_LimMaxCalc
            CfgOut.C_ValvMix_Freddo_LimMinCalc = DS_Row_CfgOut.C_ValvMix_Freddo_LimMinCalc
            CfgOut.C_ValvMix_PeriodoCamp = DS_Row_CfgOut.C_ValvMix_PeriodoCamp
            CfgOut.C_ValvMix_PidP = DS_Row_CfgOut.C_ValvMix_PidP
            CfgOut.C_ValvMix_PidI = DS_Row_CfgOut.C_ValvMix_PidI
            CfgOut.C_ValvMix_PidD = DS_Row_CfgOut.C_ValvMix_PidD
            CfgOut.C_ValvMix_Corsa = DS_Row_CfgOut.C_ValvMix_Corsa
            CfgOut.C_ValvMix_RichiestaCaldaia = DS_Row_CfgOut.C_ValvMix_RichiestaCaldaia
            ' This nested test narrows the valve block: C_ValvMix_3pt is written only for V1 and
            ' V2, so for 0_10V and 4_20mA it keeps its prior value.
            If CfgOut.Out = "V1" OrElse CfgOut.Out = "V2" Then
                CfgOut.C_ValvMix_3pt = DS_Row_CfgOut.C_ValvMix_3pt
            End If

            ' The reference probe index sits after the nested If but still inside the outer block,
            ' so it is copied for all four valve-capable codes.
            CfgOut.C_ValvMix_IndSondaRif = DS_Row_CfgOut.C_ValvMix_IndSondaRif
        End If

        ' Only the two analog-output codes reach this last block. Example: an output of kind
        ' 4_20mA ends up with the slave indexes, the valve group and these two proportional
        ' groups, while all the groups tied to the P and V codes stay untouched.
        If CfgOut.Out = "0_10V" OrElse CfgOut.Out = "4_20mA" Then

            'C_OutPropInAn
            CfgOut.C_OutPropInAn = DS_Row_CfgOut.C_OutPropInAn
            CfgOut.C_OutPropInAn_IndRif = DS_Row_CfgOut.C_OutPropInAn_IndRif
            CfgOut.C_OutPropInAn_SondaA = DS_Row_CfgOut.C_OutPropInAn_SondaA
            CfgOut.C_OutPropInAn_SondaB = DS_Row_CfgOut.C_OutPropInAn_SondaB
            CfgOut.C_OutPropInAn_DeltaMin = DS_Row_CfgOut.C_OutPropInAn_DeltaMin
            CfgOut.C_OutPropInAn_DeltaMax = DS_Row_CfgOut.C_OutPropInAn_DeltaMax

            'C_OutPropBririzo
            CfgOut.C_OutPropBririzo = DS_Row_CfgOut.C_OutPropBririzo
            CfgOut.C_OutPropBririzo_IndMin = DS_Row_CfgOut.C_OutPropBririzo_IndMin
            CfgOut.C_OutPropBririzo_IndMax = DS_Row_CfgOut.C_OutPropBririzo_IndMax
            CfgOut.C_OutPropBririzo_OutMin = DS_Row_CfgOut.C_OutPropBririzo_OutMin
            CfgOut.C_OutPropBririzo_OutMax = DS_Row_CfgOut.C_OutPropBririzo_OutMax

        End If

    End Sub
End Class
