Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabUsciteGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_DeltaTemp_IndRifNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_IndRifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_DeltaTemp_IsteresiNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_IsteresiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_DeltaTemp_IsteresiNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_IsteresiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_DeltaTemp_SondaANull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_SondaAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_DeltaTemp_SondaANull()
            Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_SondaAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_DeltaTemp_SondaBNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_SondaBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_DeltaTemp_SondaBNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_SondaBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_DeltaTemp_DiffNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_DiffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_DeltaTemp_DiffNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_DiffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_DeltaTemp_Diff_LimNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_Diff_LimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_DeltaTemp_Diff_LimNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_Diff_LimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaSgnAnNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaSgnAnNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaSgnAn_IndRifNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_IndRifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaSgnAn_IndRifNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_IndRifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaSgnAn_IsteresiNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_IsteresiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaSgnAn_IsteresiNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_IsteresiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaSgnAn_InNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_InColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaSgnAn_InNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_InColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaSgnAn_ValNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_ValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaSgnAn_ValNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_ValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaSgnAn_Val_LimNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_Val_LimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaSgnAn_Val_LimNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_Val_LimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutBririzoNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutBririzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutBririzoNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutBririzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutBririzo_MinNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutBririzo_MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutBririzo_MinNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutBririzo_MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutBririzo_MaxNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutBririzo_MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutBririzo_MaxNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutBririzo_MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutModNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutModNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutMod_IndRifNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutMod_IndRifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutMod_IndRifNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_IndRifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutMod_SondaANull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutMod_SondaAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutMod_SondaANull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_SondaAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutMod_SondaBNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutMod_SondaBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutMod_SondaBNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_SondaBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutMod_DeltaMinNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutMod_DeltaMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutMod_DeltaMinNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_DeltaMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutMod_DeltaMaxNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutMod_DeltaMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutMod_DeltaMaxNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_DeltaMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutMod_ModStartNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutMod_ModStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutMod_ModStartNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_ModStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMixNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMixNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_TipoFunzNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_TipoFunzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_TipoFunzNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_TipoFunzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_DeltaNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_DeltaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_DeltaNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_DeltaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Caldo_PuntoFissoRidottoNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_PuntoFissoRidottoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Caldo_PuntoFissoRidottoNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_PuntoFissoRidottoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Caldo_PuntoFissoComfortNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_PuntoFissoComfortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Caldo_PuntoFissoComfortNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_PuntoFissoComfortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Caldo_CurvaClimaticaNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_CurvaClimaticaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Caldo_CurvaClimaticaNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_CurvaClimaticaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Caldo_TempClimRidottoNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_TempClimRidottoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Caldo_TempClimRidottoNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_TempClimRidottoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Caldo_TempClimComfortNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_TempClimComfortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Caldo_TempClimComfortNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_TempClimComfortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Caldo_LimMaxCalcNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_LimMaxCalcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Caldo_LimMaxCalcNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_LimMaxCalcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Caldo_LimMinCalcNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_LimMinCalcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Caldo_LimMinCalcNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_LimMinCalcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Freddo_PuntoFissoRidottoNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_PuntoFissoRidottoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Freddo_PuntoFissoRidottoNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_PuntoFissoRidottoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Freddo_PuntoFissoComfortNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_PuntoFissoComfortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Freddo_PuntoFissoComfortNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_PuntoFissoComfortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Freddo_CurvaClimaticaNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_CurvaClimaticaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Freddo_CurvaClimaticaNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_CurvaClimaticaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Freddo_TempClimRidottoNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_TempClimRidottoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Freddo_TempClimRidottoNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_TempClimRidottoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Freddo_TempClimComfortNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_TempClimComfortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Freddo_TempClimComfortNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_TempClimComfortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Freddo_LimMaxCalcNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_LimMaxCalcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Freddo_LimMaxCalcNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_LimMaxCalcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_Freddo_LimMinCalcNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_LimMinCalcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_Freddo_LimMinCalcNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_LimMinCalcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_PeriodoCampNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PeriodoCampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_PeriodoCampNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PeriodoCampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_PidPNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PidPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_PidPNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PidPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_PidINull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PidIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_PidINull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PidIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_PidDNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PidDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_PidDNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PidDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_CorsaNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_CorsaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_CorsaNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_CorsaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_3ptNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_3ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_3ptNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_3ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_RichiestaCaldaiaNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_RichiestaCaldaiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_RichiestaCaldaiaNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_RichiestaCaldaiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutPropInAnNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutPropInAnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutPropInAnNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutPropInAn_IndRifNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_IndRifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutPropInAn_IndRifNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_IndRifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutPropInAn_SondaANull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_SondaAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutPropInAn_SondaANull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_SondaAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutPropInAn_SondaBNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_SondaBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutPropInAn_SondaBNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_SondaBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutPropInAn_DeltaMinNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_DeltaMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutPropInAn_DeltaMinNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_DeltaMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutPropInAn_DeltaMaxNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_DeltaMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutPropInAn_DeltaMaxNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_DeltaMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutPropBririzoNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutPropBririzoNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutPropBririzo_IndMinNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_IndMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutPropBririzo_IndMinNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_IndMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutPropBririzo_IndMaxNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_IndMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutPropBririzo_IndMaxNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_IndMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutPropBririzo_OutMinNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_OutMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutPropBririzo_OutMinNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_OutMinColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
