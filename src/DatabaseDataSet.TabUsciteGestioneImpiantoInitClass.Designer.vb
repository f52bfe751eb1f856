Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabUsciteGestioneImpiantoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabUsciteGestioneImpiantoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnIndSlave1 = New Global.System.Data.DataColumn("IndSlave1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave1)
            Me.columnIndSlave2 = New Global.System.Data.DataColumn("IndSlave2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave2)
            Me.columnOut = New Global.System.Data.DataColumn("Out", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut)
            Me.columnC_InputDGT = New Global.System.Data.DataColumn("C_InputDGT", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_InputDGT)
            Me.columnC_InputDGT_0 = New Global.System.Data.DataColumn("C_InputDGT_0", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_InputDGT_0)
            Me.columnC_InputDGT_n = New Global.System.Data.DataColumn("C_InputDGT_n", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_InputDGT_n)
            Me.columnC_InputDGT_IndRif = New Global.System.Data.DataColumn("C_InputDGT_IndRif", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_InputDGT_IndRif)
            Me.columnC_SogliaTemp = New Global.System.Data.DataColumn("C_SogliaTemp", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp)
            Me.columnC_SogliaTemp_IndRif = New Global.System.Data.DataColumn("C_SogliaTemp_IndRif", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_IndRif)
            Me.columnC_SogliaTemp_Isteresi = New Global.System.Data.DataColumn("C_SogliaTemp_Isteresi", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_Isteresi)
            Me.columnC_SogliaTemp_LimPT1 = New Global.System.Data.DataColumn("C_SogliaTemp_LimPT1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_LimPT1)
            Me.columnC_SogliaTemp_TempPT1 = New Global.System.Data.DataColumn("C_SogliaTemp_TempPT1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_TempPT1)
            Me.columnC_SogliaTemp_LimPT2 = New Global.System.Data.DataColumn("C_SogliaTemp_LimPT2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_LimPT2)
            Me.columnC_SogliaTemp_TempPT2 = New Global.System.Data.DataColumn("C_SogliaTemp_TempPT2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_TempPT2)
            Me.columnC_SogliaTemp_LimPT3 = New Global.System.Data.DataColumn("C_SogliaTemp_LimPT3", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_LimPT3)
            Me.columnC_SogliaTemp_TempPT3 = New Global.System.Data.DataColumn("C_SogliaTemp_TempPT3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_TempPT3)
            Me.columnC_SogliaTemp_LimNTC = New Global.System.Data.DataColumn("C_SogliaTemp_LimNTC", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_LimNTC)
            Me.columnC_SogliaTemp_TempNTC = New Global.System.Data.DataColumn("C_SogliaTemp_TempNTC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_TempNTC)
            Me.columnC_SogliaTemp_LimPT1_E = New Global.System.Data.DataColumn("C_SogliaTemp_LimPT1_E", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_LimPT1_E)
            Me.columnC_SogliaTemp_TempPT1_E = New Global.System.Data.DataColumn("C_SogliaTemp_TempPT1_E", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_TempPT1_E)
            Me.columnC_SogliaTemp_LimPT2_E = New Global.System.Data.DataColumn("C_SogliaTemp_LimPT2_E", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_LimPT2_E)
            Me.columnC_SogliaTemp_TempPT2_E = New Global.System.Data.DataColumn("C_SogliaTemp_TempPT2_E", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_TempPT2_E)
            Me.columnC_SogliaTemp_LimPT3_E = New Global.System.Data.DataColumn("C_SogliaTemp_LimPT3_E", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_LimPT3_E)
            Me.columnC_SogliaTemp_TempPT3_E = New Global.System.Data.DataColumn("C_SogliaTemp_TempPT3_E", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_TempPT3_E)
            Me.columnC_SogliaTemp_LimNTC_E = New Global.System.Data.DataColumn("C_SogliaTemp_LimNTC_E", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_LimNTC_E)
            Me.columnC_SogliaTemp_TempNTC_E = New Global.System.Data.DataColumn("C_SogliaTemp_TempNTC_E", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_TempNTC_E)
            Me.columnC_SogliaTemp_LimEXT = New Global.System.Data.DataColumn("C_SogliaTemp_LimEXT", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_LimEXT)
            Me.columnC_SogliaTemp_TempEXT = New Global.System.Data.DataColumn("C_SogliaTemp_TempEXT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaTemp_TempEXT)
            Me.columnC_DeltaTemp = New Global.System.Data.DataColumn("C_DeltaTemp", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_DeltaTemp)
            Me.columnC_DeltaTemp_IndRif = New Global.System.Data.DataColumn("C_DeltaTemp_IndRif", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_DeltaTemp_IndRif)
            Me.columnC_DeltaTemp_Isteresi = New Global.System.Data.DataColumn("C_DeltaTemp_Isteresi", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_DeltaTemp_Isteresi)
            Me.columnC_DeltaTemp_SondaA = New Global.System.Data.DataColumn("C_DeltaTemp_SondaA", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_DeltaTemp_SondaA)
            Me.columnC_DeltaTemp_SondaB = New Global.System.Data.DataColumn("C_DeltaTemp_SondaB", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_DeltaTemp_SondaB)
            Me.columnC_DeltaTemp_Diff = New Global.System.Data.DataColumn("C_DeltaTemp_Diff", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_DeltaTemp_Diff)
            Me.columnC_DeltaTemp_Diff_Lim = New Global.System.Data.DataColumn("C_DeltaTemp_Diff_Lim", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_DeltaTemp_Diff_Lim)
            Me.columnC_SogliaSgnAn = New Global.System.Data.DataColumn("C_SogliaSgnAn", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaSgnAn)
            Me.columnC_SogliaSgnAn_IndRif = New Global.System.Data.DataColumn("C_SogliaSgnAn_IndRif", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaSgnAn_IndRif)
            Me.columnC_SogliaSgnAn_Isteresi = New Global.System.Data.DataColumn("C_SogliaSgnAn_Isteresi", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaSgnAn_Isteresi)
            Me.columnC_SogliaSgnAn_In = New Global.System.Data.DataColumn("C_SogliaSgnAn_In", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaSgnAn_In)
            Me.columnC_SogliaSgnAn_Val = New Global.System.Data.DataColumn("C_SogliaSgnAn_Val", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaSgnAn_Val)
            Me.columnC_SogliaSgnAn_Val_Lim = New Global.System.Data.DataColumn("C_SogliaSgnAn_Val_Lim", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SogliaSgnAn_Val_Lim)
            Me.columnC_OutBririzo = New Global.System.Data.DataColumn("C_OutBririzo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutBririzo)
            Me.columnC_OutBririzo_Min = New Global.System.Data.DataColumn("C_OutBririzo_Min", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutBririzo_Min)
            Me.columnC_OutBririzo_Max = New Global.System.Data.DataColumn("C_OutBririzo_Max", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutBririzo_Max)
            Me.columnC_OutMod = New Global.System.Data.DataColumn("C_OutMod", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutMod)
            Me.columnC_OutMod_IndRif = New Global.System.Data.DataColumn("C_OutMod_IndRif", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutMod_IndRif)
            Me.columnC_OutMod_SondaA = New Global.System.Data.DataColumn("C_OutMod_SondaA", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutMod_SondaA)
            Me.columnC_OutMod_SondaB = New Global.System.Data.DataColumn("C_OutMod_SondaB", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutMod_SondaB)
            Me.columnC_OutMod_DeltaMin = New Global.System.Data.DataColumn("C_OutMod_DeltaMin", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutMod_DeltaMin)
            Me.columnC_OutMod_DeltaMax = New Global.System.Data.DataColumn("C_OutMod_DeltaMax", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutMod_DeltaMax)
            Me.columnC_OutMod_ModStart = New Global.System.Data.DataColumn("C_OutMod_ModStart", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutMod_ModStart)
            Me.columnC_ValvMix = New Global.System.Data.DataColumn("C_ValvMix", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix)
            Me.columnC_ValvMix_TipoFunz = New Global.System.Data.DataColumn("C_ValvMix_TipoFunz", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_TipoFunz)
            Me.columnC_ValvMix_Delta = New Global.System.Data.DataColumn("C_ValvMix_Delta", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Delta)
            Me.columnC_ValvMix_Caldo_PuntoFissoRidotto = New Global.System.Data.DataColumn("C_ValvMix_Caldo_PuntoFissoRidotto", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Caldo_PuntoFissoRidotto)
            Me.columnC_ValvMix_Caldo_PuntoFissoComfort = New Global.System.Data.DataColumn("C_ValvMix_Caldo_PuntoFissoComfort", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Caldo_PuntoFissoComfort)
            Me.columnC_ValvMix_Caldo_CurvaClimatica = New Global.System.Data.DataColumn("C_ValvMix_Caldo_CurvaClimatica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Caldo_CurvaClimatica)
            Me.columnC_ValvMix_Caldo_TempClimRidotto = New Global.System.Data.DataColumn("C_ValvMix_Caldo_TempClimRidotto", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Caldo_TempClimRidotto)
            Me.columnC_ValvMix_Caldo_TempClimComfort = New Global.System.Data.DataColumn("C_ValvMix_Caldo_TempClimComfort", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Caldo_TempClimComfort)
            Me.columnC_ValvMix_Caldo_LimMaxCalc = New Global.System.Data.DataColumn("C_ValvMix_Caldo_LimMaxCalc", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Caldo_LimMaxCalc)
            Me.columnC_ValvMix_Caldo_LimMinCalc = New Global.System.Data.DataColumn("C_ValvMix_Caldo_LimMinCalc", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Caldo_LimMinCalc)
            Me.columnC_ValvMix_Freddo_PuntoFissoRidotto = New Global.System.Data.DataColumn("C_ValvMix_Freddo_PuntoFissoRidotto", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Freddo_PuntoFissoRidotto)
            Me.columnC_ValvMix_Freddo_PuntoFissoComfort = New Global.System.Data.DataColumn("C_ValvMix_Freddo_PuntoFissoComfort", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Freddo_PuntoFissoComfort)
            Me.columnC_ValvMix_Freddo_CurvaClimatica = New Global.System.Data.DataColumn("C_ValvMix_Freddo_CurvaClimatica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Freddo_CurvaClimatica)
            Me.columnC_ValvMix_Freddo_TempClimRidotto = New Global.System.Data.DataColumn("C_ValvMix_Freddo_TempClimRidotto", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Freddo_TempClimRidotto)
            Me.columnC_ValvMix_Freddo_TempClimComfort = New Global.System.Data.DataColumn("C_ValvMix_Freddo_TempClimComfort", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Freddo_TempClimComfort)
            Me.columnC_ValvMix_Freddo_LimMaxCalc = New Global.System.Data.DataColumn("C_ValvMix_Freddo_LimMaxCalc", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Freddo_LimMaxCalc)
            Me.columnC_ValvMix_Freddo_LimMinCalc = New Global.System.Data.DataColumn("C_ValvMix_Freddo_LimMinCalc", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Freddo_LimMinCalc)
            Me.columnC_ValvMix_PeriodoCamp = New Global.System.Data.DataColumn("C_ValvMix_PeriodoCamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_PeriodoCamp)
            Me.columnC_ValvMix_PidP = New Global.System.Data.DataColumn("C_ValvMix_PidP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_PidP)
            Me.columnC_ValvMix_PidI = New Global.System.Data.DataColumn("C_ValvMix_PidI", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_PidI)
            Me.columnC_ValvMix_PidD = New Global.System.Data.DataColumn("C_ValvMix_PidD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_PidD)
            Me.columnC_ValvMix_Corsa = New Global.System.Data.DataColumn("C_ValvMix_Corsa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_Corsa)
            Me.columnC_ValvMix_3pt = New Global.System.Data.DataColumn("C_ValvMix_3pt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_3pt)
            Me.columnC_ValvMix_RichiestaCaldaia = New Global.System.Data.DataColumn("C_ValvMix_RichiestaCaldaia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_RichiestaCaldaia)
            Me.columnC_OutPropInAn = New Global.System.Data.DataColumn("C_OutPropInAn", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutPropInAn)
            Me.columnC_OutPropInAn_IndRif = New Global.System.Data.DataColumn("C_OutPropInAn_IndRif", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutPropInAn_IndRif)
            Me.columnC_OutPropInAn_SondaA = New Global.System.Data.DataColumn("C_OutPropInAn_SondaA", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutPropInAn_SondaA)
            Me.columnC_OutPropInAn_SondaB = New Global.System.Data.DataColumn("C_OutPropInAn_SondaB", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutPropInAn_SondaB)
            Me.columnC_OutPropInAn_DeltaMin = New Global.System.Data.DataColumn("C_OutPropInAn_DeltaMin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutPropInAn_DeltaMin)
            Me.columnC_OutPropInAn_DeltaMax = New Global.System.Data.DataColumn("C_OutPropInAn_DeltaMax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutPropInAn_DeltaMax)
            Me.columnC_OutPropBririzo = New Global.System.Data.DataColumn("C_OutPropBririzo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutPropBririzo)
            Me.columnC_OutPropBririzo_IndMin = New Global.System.Data.DataColumn("C_OutPropBririzo_IndMin", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutPropBririzo_IndMin)
            Me.columnC_OutPropBririzo_IndMax = New Global.System.Data.DataColumn("C_OutPropBririzo_IndMax", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutPropBririzo_IndMax)
            Me.columnC_OutPropBririzo_OutMin = New Global.System.Data.DataColumn("C_OutPropBririzo_OutMin", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutPropBririzo_OutMin)
            Me.columnC_OutPropBririzo_OutMax = New Global.System.Data.DataColumn("C_OutPropBririzo_OutMax", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OutPropBririzo_OutMax)
            Me.columnC_Gen = New Global.System.Data.DataColumn("C_Gen", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Gen)
            Me.columnC_Gen_Isteresi_Tempo_Attivazione = New Global.System.Data.DataColumn("C_Gen_Isteresi_Tempo_Attivazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Gen_Isteresi_Tempo_Attivazione)
            Me.columnC_Gen_Isteresi_Tempo_Disattivazione = New Global.System.Data.DataColumn("C_Gen_Isteresi_Tempo_Disattivazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Gen_Isteresi_Tempo_Disattivazione)
            Me.columnC_ValvMix_IndSondaRif = New Global.System.Data.DataColumn("C_ValvMix_IndSondaRif", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValvMix_IndSondaRif)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndSlave1, Me.columnIndSlave2, Me.columnOut}, true))
            Me.columnIDMaster.MaxLength = 100
            Me.columnIndSlave1.AllowDBNull = false
            Me.columnIndSlave2.AllowDBNull = false
            Me.columnOut.AllowDBNull = false
            Me.columnOut.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabUsciteGestioneImpiantoRow() As TabUsciteGestioneImpiantoRow
            Return CType(Me.NewRow,TabUsciteGestioneImpiantoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabUsciteGestioneImpiantoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabUsciteGestioneImpiantoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TabUsciteGestioneImpiantoRowChanged(Me, New TabUsciteGestioneImpiantoRowChangeEvent(CType(e.Row,TabUsciteGestioneImpiantoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TabUsciteGestioneImpiantoRowChanging(Me, New TabUsciteGestioneImpiantoRowChangeEvent(CType(e.Row,TabUsciteGestioneImpiantoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TabUsciteGestioneImpiantoRowDeleted(Me, New TabUsciteGestioneImpiantoRowChangeEvent(CType(e.Row,TabUsciteGestioneImpiantoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TabUsciteGestioneImpiantoRowDeleting(Me, New TabUsciteGestioneImpiantoRowChangeEvent(CType(e.Row,TabUsciteGestioneImpiantoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabUsciteGestioneImpiantoRow(ByVal row As TabUsciteGestioneImpiantoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DatabaseDataSet = New DatabaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TabUsciteGestioneImpiantoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
