' Copies an output's configuration from a source object into a dataset row and, when allowed,
' saves that row to the database. The copy always happens. The save runs only if the database
' exists, the program is not offline and the caller's UpdateDB flag is set. Both parameters are
' typed Object, so each property is looked up by name at run time. A name missing on either side
' raises an exception there rather than at compile time. After a save, the table is reloaded from
' the database through Form1's table adapter.
#Region " Imports "

Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

#End Region

Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form



#Region " Functions "

    ''' <summary>
    ''' ByRef is used for both objects, but only the row's properties are changed. The caller keeps
    ''' the edited row even when the database step is skipped or fails.
    ''' </summary>
    Private Sub SendCfgOutToDB(ByRef DS_Row_CfgOut As Object, ByRef CfgOut As Object, ByVal UpdateDB As Object)

        ' The slave indexes and output number are copied first. Every assignment below takes the
        ' value exactly as it is, with no range check or conversion here, so any bad value reaches
        ' the row unchanged.
        DS_Row_CfgOut.IndSlave1 = CfgOut.IndSlave1
        DS_Row_CfgOut.IndSlave2 = CfgOut.IndSlave2
        DS_Row_CfgOut.Out = CfgOut.Out

        ' Each block below copies one C_ group: the group's own flag or value first, then its
        ' parameters with the same prefix.
        DS_Row_CfgOut.C_Gen = CfgOut.C_Gen
        DS_Row_CfgOut.C_Gen_Isteresi_Tempo_Attivazione = CfgOut.C_Gen_Isteresi_Tempo_Attivazione
        DS_Row_CfgOut.C_Gen_Isteresi_Tempo_Disattivazione = CfgOut.C_Gen_Isteresi_Tempo_Disattivazione

        DS_Row_CfgOut.C_InputDGT = CfgOut.C_InputDGT
        DS_Row_CfgOut.C_InputDGT_0 = CfgOut.C_InputDGT_0
        DS_Row_CfgOut.C_InputDGT_n = CfgOut.C_InputDGT_n
        DS_Row_CfgOut.C_InputDGT_IndRif = CfgOut.C_InputDGT_IndRif

        DS_Row_CfgOut.C_SogliaTemp = CfgOut.C_SogliaTemp
        DS_Row_CfgOut.C_SogliaTemp_IndRif = CfgOut.C_SogliaTemp_IndRif
        DS_Row_CfgOut.C_SogliaTemp_Isteresi = CfgOut.C_SogliaTemp_Isteresi
        DS_Row_CfgOut.C_SogliaTemp_LimPT1 = CfgOut.C_SogliaTemp_LimPT1
        DS_Row_CfgOut.C_SogliaTemp_TempPT1 = CfgOut.C_SogliaTemp_TempPT1
        DS_Row_CfgOut.C_SogliaTemp_LimPT2 = CfgOut.C_SogliaTemp_LimPT2
        DS_Row_CfgOut.C_SogliaTemp_TempPT2 = CfgOut.C_SogliaTemp_TempPT2
        DS_Row_CfgOut.C_SogliaTemp_LimPT3 = CfgOut.C_SogliaTemp_LimPT3
        DS_Row_CfgOut.C_SogliaTemp_TempPT3 = CfgOut.C_SogliaTemp_TempPT3
        DS_Row_CfgOut.C_SogliaTemp_LimNTC = CfgOut.C_SogliaTemp_LimNTC
        DS_Row_CfgOut.C_SogliaTemp_TempNTC = CfgOut.C_SogliaTemp_TempNTC

        ' The _E fields are separate columns from the ones above with the same names minus the
        ' suffix, so both sets have to be copied.
        DS_Row_CfgOut.C_SogliaTemp_LimPT1_E = CfgOut.C_SogliaTemp_LimPT1_E
        DS_Row_CfgOut.C_SogliaTemp_TempPT1_E = CfgOut.C_SogliaTemp_TempPT1_E
        DS_Row_CfgOut.C_SogliaTemp_LimPT2_E = CfgOut.C_SogliaTemp_LimPT2_E
        DS_Row_CfgOut.C_SogliaTemp_TempPT2_E = CfgOut.C_SogliaTemp_TempPT2_E
        DS_Row_CfgOut.C_SogliaTemp_LimPT3_E = CfgOut.C_SogliaTemp_LimPT3_E
        DS_Row_CfgOut.C_SogliaTemp_TempPT3_E = CfgOut.C_SogliaTemp_TempPT3_E
        DS_Row_CfgOut.C_SogliaTemp_LimNTC_E = CfgOut.C_SogliaTemp_LimNTC_E
        DS_Row_CfgOut.C_SogliaTemp_TempNTC_E = CfgOut.C_SogliaTemp_TempNTC_E
        DS_Row_CfgOut.C_SogliaTemp_LimEXT = CfgOut.C_SogliaTemp_LimEXT
        DS_Row_CfgOut.C_SogliaTemp_TempEXT = CfgOut.C_SogliaTemp_TempEXT

        DS_Row_CfgOut.C_DeltaTemp = CfgOut.C_DeltaTemp
        DS_Row_CfgOut.C_DeltaTemp_IndRif = CfgOut.C_DeltaTemp_IndRif
        DS_Row_CfgOut.C_DeltaTemp_Isteresi = CfgOut.C_DeltaTemp_Isteresi
        DS_Row_CfgOut.C_DeltaTemp_SondaA = CfgOut.C_DeltaTemp_SondaA
        DS_Row_CfgOut.C_DeltaTemp_SondaB = CfgOut.C_DeltaTemp_SondaB
        DS_Row_CfgOut.C_DeltaTemp_Diff = CfgOut.C_DeltaTemp_Diff
        DS_Row_CfgOut.C_DeltaTemp_Diff_Lim = CfgOut.C_DeltaTemp_Diff_Lim
        ' The C_SogliaSgnAn group starts here, with no blank line separating it from C_DeltaTemp.
        DS_Row_CfgOut.C_SogliaSgnAn = CfgOut.C_SogliaSgnAn
        DS_Row_CfgOut.C_SogliaSgnAn_IndRif = CfgOut.C_SogliaSgnAn_IndRif
        DS_Row_CfgOut.C_SogliaSgnAn_Isteresi = CfgOut.C_SogliaSgnAn_Isteresi
        DS_Row_CfgOut.C_SogliaSgnAn_In = CfgOut.C_SogliaSgnAn_In
        DS_Row_CfgOut.C_SogliaSgnAn_Val = CfgOut.C_SogliaSgnAn_Val
        DS_Row_CfgOut.C_SogliaSgnAn_Val_Lim = CfgOut.C_SogliaSgnAn_Val_Lim

        DS_Row_CfgOut.C_OutBririzo = CfgOut.C_OutBririzo
        DS_Row_CfgOut.C_OutBririzo_Min = CfgOut.C_OutBririzo_Min
        DS_Row_CfgOut.C_OutBririzo_Max = CfgOut.C_OutBririzo_Max
        DS_Row_CfgOut.C_OutMod = CfgOut.C_OutMod
        DS_Row_CfgOut.C_OutMod_IndRif = CfgOut.C_OutMod_IndRif
        DS_Row_CfgOut.C_OutMod_SondaA = CfgOut.C_OutMod_SondaA
        DS_Row_CfgOut.C_OutMod_SondaB = CfgOut.C_OutMod_SondaB
        DS_Row_CfgOut.C_OutMod_DeltaMin = CfgOut.C_OutMod_DeltaMin
        DS_Row_CfgOut.C_OutMod_DeltaMax = CfgOut.C_OutMod_DeltaMax
        DS_Row_CfgOut.C_OutMod_ModStart = CfgOut.C_OutMod_ModStart


        ' The C_ValvMix group has more fields than any other. They are split into shared settings,
        ' the Caldo set, the Freddo set and the sampling and PID parameters.
        DS_Row_CfgOut.C_ValvMix = CfgOut.C_ValvMix
        DS_Row_CfgOut.C_ValvMix_TipoFunz = CfgOut.C_ValvMix_TipoFunz
        DS_Row_CfgOut.C_ValvMix_RichiestaCaldaia = CfgOut.C_ValvMix_RichiestaCaldaia
        DS_Row_CfgOut.C_ValvMix_Delta = CfgOut.C_ValvMix_Delta

        DS_Row_CfgOut.C_ValvMix_Caldo_PuntoFissoRidotto = CfgOut.C_ValvMix_Caldo_PuntoFissoRidotto
        DS_Row_CfgOut.C_ValvMix_Caldo_PuntoFissoComfort = CfgOut.C_ValvMix_Caldo_PuntoFissoComfort
        DS_Row_CfgOut.C_ValvMix_Caldo_CurvaClimatica = CfgOut.C_ValvMix_Caldo_CurvaClimatica
        DS_Row_CfgOut.C_ValvMix_Caldo_TempClimRidotto = CfgOut.C_ValvMix_Caldo_TempClimRidotto
        DS_Row_CfgOut.C_ValvMix_Caldo_TempClimComfort = CfgOut.C_ValvMix_Caldo_TempClimComfort
        DS_Row_CfgOut.C_ValvMix_Caldo_LimMaxCalc = CfgOut.C_ValvMix_Caldo_LimMaxCalc
        DS_Row_CfgOut.C_ValvMix_Caldo_LimMinCalc = CfgOut.C_ValvMix_Caldo_LimMinCalc

        ' The Freddo block mirrors the Caldo block field for field. A column added to one needs a
        ' matching line in the other.
        DS_Row_CfgOut.C_ValvMix_Freddo_PuntoFissoRidotto = CfgOut.C_ValvMix_Freddo_PuntoFissoRidotto
        DS_Row_CfgOut.C_ValvMix_Freddo_PuntoFissoComfort = CfgOut.C_ValvMix_Freddo_PuntoFissoComfort
        DS_Row_CfgOut.C_ValvMix_Freddo_CurvaClimatica = CfgOut.C_ValvMix_Freddo_CurvaClimatica
        DS_Row_CfgOut.C_ValvMix_Freddo_TempClimRidotto = CfgOut.C_ValvMix_Freddo_TempClimRidotto
        DS_Row_CfgOut.C_ValvMix_Freddo_TempClimComfort = CfgOut.C_ValvMix_Freddo_TempClimComfort
        DS_Row_CfgOut.C_ValvMix_Freddo_LimMaxCalc = CfgOut.C_ValvMix_Freddo_LimMaxCalc
        DS_Row_CfgOut.C_ValvMix_Freddo_LimMinCalc = CfgOut.C_ValvMix_Freddo_LimMinCalc

        DS_Row_CfgOut.C_ValvMix_PeriodoCamp = CfgOut.C_ValvMix_PeriodoCamp
        DS_Row_CfgOut.C_ValvMix_PidP = CfgOut.C_ValvMix_PidP
        DS_Row_CfgOut.C_ValvMix_PidI = CfgOut.C_ValvMix_PidI
        DS_Row_CfgOut.C_ValvMix_PidD = CfgOut.C_ValvMix_PidD
        DS_Row_CfgOut.C_ValvMix_Corsa = CfgOut.C_ValvMix_Corsa
        DS_Row_CfgOut.C_ValvMix_3pt = CfgOut.C_ValvMix_3pt
        DS_Row_CfgOut.C_ValvMix_IndSondaRif = CfgOut.C_ValvMix_IndSondaRif

        ' The last two groups, C_OutPropInAn and C_OutPropBririzo, follow the same pattern as
        ' C_OutMod and C_OutBririzo above.
        DS_Row_CfgOut.C_OutPropInAn = CfgOut.C_OutPropInAn
        DS_Row_CfgOut.C_OutPropInAn_IndRif = CfgOut.C_OutPropInAn_IndRif
        DS_Row_CfgOut.C_OutPropInAn_SondaA = CfgOut.C_OutPropInAn_SondaA
        DS_Row_CfgOut.C_OutPropInAn_SondaB = CfgOut.C_OutPropInAn_SondaB
        DS_Row_CfgOut.C_OutPropInAn_DeltaMin = CfgOut.C_OutPropInAn_DeltaMin
        DS_Row_CfgOut.C_OutPropInAn_DeltaMax = CfgOut.C_OutPropInAn_DeltaMax
        DS_Row_CfgOut.C_OutPropBririzo = CfgOut.C_OutPropBririzo
        DS_Row_CfgOut.C_OutPropBririzo_IndMin = CfgOut.C_OutPropBririzo_IndMin
        DS_Row_CfgOut.C_OutPropBririzo_IndMax = CfgOut.C_OutPropBririzo_IndMax
        DS_Row_CfgOut.C_OutPropBririzo_OutMin = CfgOut.C_OutPropBririzo_OutMin
        DS_Row_CfgOut.C_OutPropBririzo_OutMax = CfgOut.C_OutPropBririzo_OutMax

        ' This check comes after the copy on purpose. With UpdateDB False, or with no database,
        ' the row still holds the new values, and only the write is skipped.
        If (DB_Exist = False) OrElse (offline = True) OrElse (Not UpdateDB) Then Exit Sub

        Try
            ' Update writes the row's pending changes to the database table.
            Form1.TabUsciteGestioneImpiantoTableAdapter.Update(DS_Row_CfgOut)
            ' FillOrd reloads the whole TabUsciteGestioneImpianto table in the shared dataset, so
            ' other code sees the stored data after the write.
            Form1.TabUsciteGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabUsciteGestioneImpianto)
        Catch
            ' A failure in either the update or the reload ends up here and is not rethrown. The
            ' caller gets no sign of it, and the row keeps the copied values.
            ErrorDB("")
        End Try


    End Sub


#End Region


End Class '  /////  END OF CLASS   /////
