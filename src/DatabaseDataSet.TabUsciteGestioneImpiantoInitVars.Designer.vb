Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabUsciteGestioneImpiantoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabUsciteGestioneImpiantoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_GenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Gen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Gen_Isteresi_Tempo_AttivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Gen_Isteresi_Tempo_Attivazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Gen_Isteresi_Tempo_DisattivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Gen_Isteresi_Tempo_Disattivazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_IndSondaRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_IndSondaRif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As TabUsciteGestioneImpiantoRow
            Get
                Return CType(Me.Rows(index),TabUsciteGestioneImpiantoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabUsciteGestioneImpiantoRow(ByVal row As TabUsciteGestioneImpiantoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabUsciteGestioneImpiantoRow( _
                    ByVal IDMaster As String,  _
                    ByVal IndSlave1 As Short,  _
                    ByVal IndSlave2 As Short,  _
                    ByVal Out As String,  _
                    ByVal C_InputDGT As Byte,  _
                    ByVal C_InputDGT_0 As Byte,  _
                    ByVal C_InputDGT_n As Byte,  _
                    ByVal C_InputDGT_IndRif As Byte,  _
                    ByVal C_SogliaTemp As Byte,  _
                    ByVal C_SogliaTemp_IndRif As Byte,  _
                    ByVal C_SogliaTemp_Isteresi As Byte,  _
                    ByVal C_SogliaTemp_LimPT1 As Byte,  _
                    ByVal C_SogliaTemp_TempPT1 As Short,  _
                    ByVal C_SogliaTemp_LimPT2 As Byte,  _
                    ByVal C_SogliaTemp_TempPT2 As Short,  _
                    ByVal C_SogliaTemp_LimPT3 As Byte,  _
                    ByVal C_SogliaTemp_TempPT3 As Short,  _
                    ByVal C_SogliaTemp_LimNTC As Byte,  _
                    ByVal C_SogliaTemp_TempNTC As Short,  _
                    ByVal C_SogliaTemp_LimPT1_E As Byte,  _
                    ByVal C_SogliaTemp_TempPT1_E As Short,  _
                    ByVal C_SogliaTemp_LimPT2_E As Byte,  _
                    ByVal C_SogliaTemp_TempPT2_E As Short,  _
                    ByVal C_SogliaTemp_LimPT3_E As Byte,  _
                    ByVal C_SogliaTemp_TempPT3_E As Short,  _
                    ByVal C_SogliaTemp_LimNTC_E As Byte,  _
                    ByVal C_SogliaTemp_TempNTC_E As Short,  _
                    ByVal C_SogliaTemp_LimEXT As Byte,  _
                    ByVal C_SogliaTemp_TempEXT As Short,  _
                    ByVal C_DeltaTemp As Byte,  _
                    ByVal C_DeltaTemp_IndRif As Byte,  _
                    ByVal C_DeltaTemp_Isteresi As Byte,  _
                    ByVal C_DeltaTemp_SondaA As Byte,  _
                    ByVal C_DeltaTemp_SondaB As Byte,  _
                    ByVal C_DeltaTemp_Diff As Byte,  _
                    ByVal C_DeltaTemp_Diff_Lim As Byte,  _
                    ByVal C_SogliaSgnAn As Byte,  _
                    ByVal C_SogliaSgnAn_IndRif As Byte,  _
                    ByVal C_SogliaSgnAn_Isteresi As Byte,  _
                    ByVal C_SogliaSgnAn_In As Byte,  _
                    ByVal C_SogliaSgnAn_Val As Byte,  _
                    ByVal C_SogliaSgnAn_Val_Lim As Byte,  _
                    ByVal C_OutBririzo As Byte,  _
                    ByVal C_OutBririzo_Min As Byte,  _
                    ByVal C_OutBririzo_Max As Byte,  _
                    ByVal C_OutMod As Byte,  _
                    ByVal C_OutMod_IndRif As Byte,  _
                    ByVal C_OutMod_SondaA As Byte,  _
                    ByVal C_OutMod_SondaB As Byte,  _
                    ByVal C_OutMod_DeltaMin As Byte,  _
                    ByVal C_OutMod_DeltaMax As Byte,  _
                    ByVal C_OutMod_ModStart As Byte,  _
                    ByVal C_ValvMix As Byte,  _
                    ByVal C_ValvMix_TipoFunz As Byte,  _
                    ByVal C_ValvMix_Delta As Byte,  _
                    ByVal C_ValvMix_Caldo_PuntoFissoRidotto As Byte,  _
                    ByVal C_ValvMix_Caldo_PuntoFissoComfort As Byte,  _
                    ByVal C_ValvMix_Caldo_CurvaClimatica As String,  _
                    ByVal C_ValvMix_Caldo_TempClimRidotto As Byte,  _
                    ByVal C_ValvMix_Caldo_TempClimComfort As Byte,  _
                    ByVal C_ValvMix_Caldo_LimMaxCalc As Byte,  _
                    ByVal C_ValvMix_Caldo_LimMinCalc As Byte,  _
                    ByVal C_ValvMix_Freddo_PuntoFissoRidotto As Byte,  _
                    ByVal C_ValvMix_Freddo_PuntoFissoComfort As Byte,  _
                    ByVal C_ValvMix_Freddo_CurvaClimatica As String,  _
                    ByVal C_ValvMix_Freddo_TempClimRidotto As Byte,  _
                    ByVal C_ValvMix_Freddo_TempClimComfort As Byte,  _
                    ByVal C_ValvMix_Freddo_LimMaxCalc As Byte,  _
                    ByVal C_ValvMix_Freddo_LimMinCalc As Byte,  _
                    ByVal C_ValvMix_PeriodoCamp As Integer,  _
                    ByVal C_ValvMix_PidP As Single,  _
                    ByVal C_ValvMix_PidI As Single,  _
                    ByVal C_ValvMix_PidD As Single,  _
                    ByVal C_ValvMix_Corsa As Integer,  _
                    ByVal C_ValvMix_3pt As Single,  _
                    ByVal C_ValvMix_RichiestaCaldaia As String,  _
                    ByVal C_OutPropInAn As Byte,  _
                    ByVal C_OutPropInAn_IndRif As Byte,  _
                    ByVal C_OutPropInAn_SondaA As Byte,  _
                    ByVal C_OutPropInAn_SondaB As Byte,  _
                    ByVal C_OutPropInAn_DeltaMin As Integer,  _
                    ByVal C_OutPropInAn_DeltaMax As Integer,  _
                    ByVal C_OutPropBririzo As Byte,  _
                    ByVal C_OutPropBririzo_IndMin As Byte,  _
                    ByVal C_OutPropBririzo_IndMax As Byte,  _
                    ByVal C_OutPropBririzo_OutMin As Byte,  _
                    ByVal C_OutPropBririzo_OutMax As Byte,  _
                    ByVal C_Gen As Byte,  _
                    ByVal C_Gen_Isteresi_Tempo_Attivazione As Integer,  _
                    ByVal C_Gen_Isteresi_Tempo_Disattivazione As Integer,  _
                    ByVal C_ValvMix_IndSondaRif As Byte) As TabUsciteGestioneImpiantoRow
            Dim rowTabUsciteGestioneImpiantoRow As TabUsciteGestioneImpiantoRow = CType(Me.NewRow,TabUsciteGestioneImpiantoRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, IndSlave1, IndSlave2, Out, C_InputDGT, C_InputDGT_0, C_InputDGT_n, C_InputDGT_IndRif, C_SogliaTemp, C_SogliaTemp_IndRif, C_SogliaTemp_Isteresi, C_SogliaTemp_LimPT1, C_SogliaTemp_TempPT1, C_SogliaTemp_LimPT2, C_SogliaTemp_TempPT2, C_SogliaTemp_LimPT3, C_SogliaTemp_TempPT3, C_SogliaTemp_LimNTC, C_SogliaTemp_TempNTC, C_SogliaTemp_LimPT1_E, C_SogliaTemp_TempPT1_E, C_SogliaTemp_LimPT2_E, C_SogliaTemp_TempPT2_E, C_SogliaTemp_LimPT3_E, C_SogliaTemp_TempPT3_E, C_SogliaTemp_LimNTC_E, C_SogliaTemp_TempNTC_E, C_SogliaTemp_LimEXT, C_SogliaTemp_TempEXT, C_DeltaTemp, C_DeltaTemp_IndRif, C_DeltaTemp_Isteresi, C_DeltaTemp_SondaA, C_DeltaTemp_SondaB, C_DeltaTemp_Diff, C_DeltaTemp_Diff_Lim, C_SogliaSgnAn, C_SogliaSgnAn_IndRif, C_SogliaSgnAn_Isteresi, C_SogliaSgnAn_In, C_SogliaSgnAn_Val, C_SogliaSgnAn_Val_Lim, C_OutBririzo, C_OutBririzo_Min, C_OutBririzo_Max, C_OutMod, C_OutMod_IndRif, C_OutMod_SondaA, C_OutMod_SondaB, C_OutMod_DeltaMin, C_OutMod_DeltaMax, C_OutMod_ModStart, C_ValvMix, C_ValvMix_TipoFunz, C_ValvMix_Delta, C_ValvMix_Caldo_PuntoFissoRidotto, C_ValvMix_Caldo_PuntoFissoComfort, C_ValvMix_Caldo_CurvaClimatica, C_ValvMix_Caldo_TempClimRidotto, C_ValvMix_Caldo_TempClimComfort, C_ValvMix_Caldo_LimMaxCalc, C_ValvMix_Caldo_LimMinCalc, C_ValvMix_Freddo_PuntoFissoRidotto, C_ValvMix_Freddo_PuntoFissoComfort, C_ValvMix_Freddo_CurvaClimatica, C_ValvMix_Freddo_TempClimRidotto, C_ValvMix_Freddo_TempClimComfort, C_ValvMix_Freddo_LimMaxCalc, C_ValvMix_Freddo_LimMinCalc, C_ValvMix_PeriodoCamp, C_ValvMix_PidP, C_ValvMix_PidI, C_ValvMix_PidD, C_ValvMix_Corsa, C_ValvMix_3pt, C_ValvMix_RichiestaCaldaia, C_OutPropInAn, C_OutPropInAn_IndRif, C_OutPropInAn_SondaA, C_OutPropInAn_SondaB, C_OutPropInAn_DeltaMin, C_OutPropInAn_DeltaMax, C_OutPropBririzo, C_OutPropBririzo_IndMin, C_OutPropBririzo_IndMax, C_OutPropBririzo_OutMin, C_OutPropBririzo_OutMax, C_Gen, C_Gen_Isteresi_Tempo_Attivazione, C_Gen_Isteresi_Tempo_Disattivazione, C_ValvMix_IndSondaRif}
            rowTabUsciteGestioneImpiantoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabUsciteGestioneImpiantoRow)
            Return rowTabUsciteGestioneImpiantoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIndSlave1IndSlave2Out(ByVal IndSlave1 As Short, ByVal IndSlave2 As Short, ByVal Out As String) As TabUsciteGestioneImpiantoRow
            Return CType(Me.Rows.Find(New Object() {IndSlave1, IndSlave2, Out}),TabUsciteGestioneImpiantoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabUsciteGestioneImpiantoDataTable = CType(MyBase.Clone,TabUsciteGestioneImpiantoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabUsciteGestioneImpiantoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnIndSlave1 = MyBase.Columns("IndSlave1")
            Me.columnIndSlave2 = MyBase.Columns("IndSlave2")
            Me.columnOut = MyBase.Columns("Out")
            Me.columnC_InputDGT = MyBase.Columns("C_InputDGT")
            Me.columnC_InputDGT_0 = MyBase.Columns("C_InputDGT_0")
            Me.columnC_InputDGT_n = MyBase.Columns("C_InputDGT_n")
            Me.columnC_InputDGT_IndRif = MyBase.Columns("C_InputDGT_IndRif")
            Me.columnC_SogliaTemp = MyBase.Columns("C_SogliaTemp")
            Me.columnC_SogliaTemp_IndRif = MyBase.Columns("C_SogliaTemp_IndRif")
            Me.columnC_SogliaTemp_Isteresi = MyBase.Columns("C_SogliaTemp_Isteresi")
            Me.columnC_SogliaTemp_LimPT1 = MyBase.Columns("C_SogliaTemp_LimPT1")
            Me.columnC_SogliaTemp_TempPT1 = MyBase.Columns("C_SogliaTemp_TempPT1")
            Me.columnC_SogliaTemp_LimPT2 = MyBase.Columns("C_SogliaTemp_LimPT2")
            Me.columnC_SogliaTemp_TempPT2 = MyBase.Columns("C_SogliaTemp_TempPT2")
            Me.columnC_SogliaTemp_LimPT3 = MyBase.Columns("C_SogliaTemp_LimPT3")
            Me.columnC_SogliaTemp_TempPT3 = MyBase.Columns("C_SogliaTemp_TempPT3")
            Me.columnC_SogliaTemp_LimNTC = MyBase.Columns("C_SogliaTemp_LimNTC")
            Me.columnC_SogliaTemp_TempNTC = MyBase.Columns("C_SogliaTemp_TempNTC")
            Me.columnC_SogliaTemp_LimPT1_E = MyBase.Columns("C_SogliaTemp_LimPT1_E")
            Me.columnC_SogliaTemp_TempPT1_E = MyBase.Columns("C_SogliaTemp_TempPT1_E")
            Me.columnC_SogliaTemp_LimPT2_E = MyBase.Columns("C_SogliaTemp_LimPT2_E")
            Me.columnC_SogliaTemp_TempPT2_E = MyBase.Columns("C_SogliaTemp_TempPT2_E")
            Me.columnC_SogliaTemp_LimPT3_E = MyBase.Columns("C_SogliaTemp_LimPT3_E")
            Me.columnC_SogliaTemp_TempPT3_E = MyBase.Columns("C_SogliaTemp_TempPT3_E")
            Me.columnC_SogliaTemp_LimNTC_E = MyBase.Columns("C_SogliaTemp_LimNTC_E")
            Me.columnC_SogliaTemp_TempNTC_E = MyBase.Columns("C_SogliaTemp_TempNTC_E")
            Me.columnC_SogliaTemp_LimEXT = MyBase.Columns("C_SogliaTemp_LimEXT")
            Me.columnC_SogliaTemp_TempEXT = MyBase.Columns("C_SogliaTemp_TempEXT")
            Me.columnC_DeltaTemp = MyBase.Columns("C_DeltaTemp")
            Me.columnC_DeltaTemp_IndRif = MyBase.Columns("C_DeltaTemp_IndRif")
            Me.columnC_DeltaTemp_Isteresi = MyBase.Columns("C_DeltaTemp_Isteresi")
            Me.columnC_DeltaTemp_SondaA = MyBase.Columns("C_DeltaTemp_SondaA")
            Me.columnC_DeltaTemp_SondaB = MyBase.Columns("C_DeltaTemp_SondaB")
            Me.columnC_DeltaTemp_Diff = MyBase.Columns("C_DeltaTemp_Diff")
            Me.columnC_DeltaTemp_Diff_Lim = MyBase.Columns("C_DeltaTemp_Diff_Lim")
            Me.columnC_SogliaSgnAn = MyBase.Columns("C_SogliaSgnAn")
            Me.columnC_SogliaSgnAn_IndRif = MyBase.Columns("C_SogliaSgnAn_IndRif")
            Me.columnC_SogliaSgnAn_Isteresi = MyBase.Columns("C_SogliaSgnAn_Isteresi")
            Me.columnC_SogliaSgnAn_In = MyBase.Columns("C_SogliaSgnAn_In")
            Me.columnC_SogliaSgnAn_Val = MyBase.Columns("C_SogliaSgnAn_Val")
            Me.columnC_SogliaSgnAn_Val_Lim = MyBase.Columns("C_SogliaSgnAn_Val_Lim")
            Me.columnC_OutBririzo = MyBase.Columns("C_OutBririzo")
            Me.columnC_OutBririzo_Min = MyBase.Columns("C_OutBririzo_Min")
            Me.columnC_OutBririzo_Max = MyBase.Columns("C_OutBririzo_Max")
            Me.columnC_OutMod = MyBase.Columns("C_OutMod")
            Me.columnC_OutMod_IndRif = MyBase.Columns("C_OutMod_IndRif")
            Me.columnC_OutMod_SondaA = MyBase.Columns("C_OutMod_SondaA")
            Me.columnC_OutMod_SondaB = MyBase.Columns("C_OutMod_SondaB")
            Me.columnC_OutMod_DeltaMin = MyBase.Columns("C_OutMod_DeltaMin")
            Me.columnC_OutMod_DeltaMax = MyBase.Columns("C_OutMod_DeltaMax")
            Me.columnC_OutMod_ModStart = MyBase.Columns("C_OutMod_ModStart")
            Me.columnC_ValvMix = MyBase.Columns("C_ValvMix")
            Me.columnC_ValvMix_TipoFunz = MyBase.Columns("C_ValvMix_TipoFunz")
            Me.columnC_ValvMix_Delta = MyBase.Columns("C_ValvMix_Delta")
            Me.columnC_ValvMix_Caldo_PuntoFissoRidotto = MyBase.Columns("C_ValvMix_Caldo_PuntoFissoRidotto")
            Me.columnC_ValvMix_Caldo_PuntoFissoComfort = MyBase.Columns("C_ValvMix_Caldo_PuntoFissoComfort")
            Me.columnC_ValvMix_Caldo_CurvaClimatica = MyBase.Columns("C_ValvMix_Caldo_CurvaClimatica")
            Me.columnC_ValvMix_Caldo_TempClimRidotto = MyBase.Columns("C_ValvMix_Caldo_TempClimRidotto")
            Me.columnC_ValvMix_Caldo_TempClimComfort = MyBase.Columns("C_ValvMix_Caldo_TempClimComfort")
            Me.columnC_ValvMix_Caldo_LimMaxCalc = MyBase.Columns("C_ValvMix_Caldo_LimMaxCalc")
            Me.columnC_ValvMix_Caldo_LimMinCalc = MyBase.Columns("C_ValvMix_Caldo_LimMinCalc")
            Me.columnC_ValvMix_Freddo_PuntoFissoRidotto = MyBase.Columns("C_ValvMix_Freddo_PuntoFissoRidotto")
            Me.columnC_ValvMix_Freddo_PuntoFissoComfort = MyBase.Columns("C_ValvMix_Freddo_PuntoFissoComfort")
            Me.columnC_ValvMix_Freddo_CurvaClimatica = MyBase.Columns("C_ValvMix_Freddo_CurvaClimatica")
            Me.columnC_ValvMix_Freddo_TempClimRidotto = MyBase.Columns("C_ValvMix_Freddo_TempClimRidotto")
            Me.columnC_ValvMix_Freddo_TempClimComfort = MyBase.Columns("C_ValvMix_Freddo_TempClimComfort")
            Me.columnC_ValvMix_Freddo_LimMaxCalc = MyBase.Columns("C_ValvMix_Freddo_LimMaxCalc")
            Me.columnC_ValvMix_Freddo_LimMinCalc = MyBase.Columns("C_ValvMix_Freddo_LimMinCalc")
            Me.columnC_ValvMix_PeriodoCamp = MyBase.Columns("C_ValvMix_PeriodoCamp")
            Me.columnC_ValvMix_PidP = MyBase.Columns("C_ValvMix_PidP")
            Me.columnC_ValvMix_PidI = MyBase.Columns("C_ValvMix_PidI")
            Me.columnC_ValvMix_PidD = MyBase.Columns("C_ValvMix_PidD")
            Me.columnC_ValvMix_Corsa = MyBase.Columns("C_ValvMix_Corsa")
            Me.columnC_ValvMix_3pt = MyBase.Columns("C_ValvMix_3pt")
            Me.columnC_ValvMix_RichiestaCaldaia = MyBase.Columns("C_ValvMix_RichiestaCaldaia")
            Me.columnC_OutPropInAn = MyBase.Columns("C_OutPropInAn")
            Me.columnC_OutPropInAn_IndRif = MyBase.Columns("C_OutPropInAn_IndRif")
            Me.columnC_OutPropInAn_SondaA = MyBase.Columns("C_OutPropInAn_SondaA")
            Me.columnC_OutPropInAn_SondaB = MyBase.Columns("C_OutPropInAn_SondaB")
            Me.columnC_OutPropInAn_DeltaMin = MyBase.Columns("C_OutPropInAn_DeltaMin")
            Me.columnC_OutPropInAn_DeltaMax = MyBase.Columns("C_OutPropInAn_DeltaMax")
            Me.columnC_OutPropBririzo = MyBase.Columns("C_OutPropBririzo")
            Me.columnC_OutPropBririzo_IndMin = MyBase.Columns("C_OutPropBririzo_IndMin")
            Me.columnC_OutPropBririzo_IndMax = MyBase.Columns("C_OutPropBririzo_IndMax")
            Me.columnC_OutPropBririzo_OutMin = MyBase.Columns("C_OutPropBririzo_OutMin")
            Me.columnC_OutPropBririzo_OutMax = MyBase.Columns("C_OutPropBririzo_OutMax")
            Me.columnC_Gen = MyBase.Columns("C_Gen")
            Me.columnC_Gen_Isteresi_Tempo_Attivazione = MyBase.Columns("C_Gen_Isteresi_Tempo_Attivazione")
            Me.columnC_Gen_Isteresi_Tempo_Disattivazione = MyBase.Columns("C_Gen_Isteresi_Tempo_Disattivazione")
            Me.columnC_ValvMix_IndSondaRif = MyBase.Columns("C_ValvMix_IndSondaRif")
        End Sub
        
    End Class
    
End Class
