Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT3_maxNull()
            Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT3_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_NTC_minNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Soglia_Alm_NTC_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_NTC_minNull()
            Me(Me.tableTabGestioneImpianto.Soglia_Alm_NTC_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_NTC_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Soglia_Alm_NTC_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_NTC_maxNull()
            Me(Me.tableTabGestioneImpianto.Soglia_Alm_NTC_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_0_10V_minNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Soglia_Alm_0_10V_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_0_10V_minNull()
            Me(Me.tableTabGestioneImpianto.Soglia_Alm_0_10V_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_0_10V_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Soglia_Alm_0_10V_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_0_10V_maxNull()
            Me(Me.tableTabGestioneImpianto.Soglia_Alm_0_10V_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_4_20mA_minNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Soglia_Alm_4_20mA_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_4_20mA_minNull()
            Me(Me.tableTabGestioneImpianto.Soglia_Alm_4_20mA_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_4_20mA_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Soglia_Alm_4_20mA_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_4_20mA_maxNull()
            Me(Me.tableTabGestioneImpianto.Soglia_Alm_4_20mA_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbilitazSMS_AlmNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.AbilitazSMS_AlmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbilitazSMS_AlmNull()
            Me(Me.tableTabGestioneImpianto.AbilitazSMS_AlmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescr_In_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Descr_In_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescr_In_PT1Null()
            Me(Me.tableTabGestioneImpianto.Descr_In_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescr_In_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Descr_In_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescr_In_PT2Null()
            Me(Me.tableTabGestioneImpianto.Descr_In_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescr_In_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Descr_In_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescr_In_PT3Null()
            Me(Me.tableTabGestioneImpianto.Descr_In_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescr_In_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Descr_In_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescr_In_NTCNull()
            Me(Me.tableTabGestioneImpianto.Descr_In_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescr_In_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Descr_In_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescr_In_0_10VNull()
            Me(Me.tableTabGestioneImpianto.Descr_In_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescr_In_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Descr_In_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescr_In_4_20mANull()
            Me(Me.tableTabGestioneImpianto.Descr_In_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitaMisura_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.UnitaMisura_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitaMisura_PT1Null()
            Me(Me.tableTabGestioneImpianto.UnitaMisura_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitaMisura_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.UnitaMisura_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitaMisura_PT2Null()
            Me(Me.tableTabGestioneImpianto.UnitaMisura_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitaMisura_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.UnitaMisura_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitaMisura_PT3Null()
            Me(Me.tableTabGestioneImpianto.UnitaMisura_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitaMisura_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.UnitaMisura_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitaMisura_NTCNull()
            Me(Me.tableTabGestioneImpianto.UnitaMisura_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitaMisura_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.UnitaMisura_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitaMisura_0_10VNull()
            Me(Me.tableTabGestioneImpianto.UnitaMisura_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitaMisura_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.UnitaMisura_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitaMisura_4_20mANull()
            Me(Me.tableTabGestioneImpianto.UnitaMisura_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrOut_P1Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.DescrOut_P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrOut_P1Null()
            Me(Me.tableTabGestioneImpianto.DescrOut_P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrOut_P2Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.DescrOut_P2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrOut_P2Null()
            Me(Me.tableTabGestioneImpianto.DescrOut_P2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrOut_PMNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.DescrOut_PMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrOut_PMNull()
            Me(Me.tableTabGestioneImpianto.DescrOut_PMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrOut_V1Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.DescrOut_V1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrOut_V1Null()
            Me(Me.tableTabGestioneImpianto.DescrOut_V1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrOut_V2Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.DescrOut_V2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrOut_V2Null()
            Me(Me.tableTabGestioneImpianto.DescrOut_V2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrOut_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.DescrOut_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrOut_0_10VNull()
            Me(Me.tableTabGestioneImpianto.DescrOut_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrOut_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.DescrOut_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrOut_4_20mANull()
            Me(Me.tableTabGestioneImpianto.DescrOut_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpostazProgOrariaNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.ImpostazProgOrariaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpostazProgOrariaNull()
            Me(Me.tableTabGestioneImpianto.ImpostazProgOrariaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataInizioInvernoNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.DataInizioInvernoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataInizioInvernoNull()
            Me(Me.tableTabGestioneImpianto.DataInizioInvernoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataFineInvernoNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.DataFineInvernoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataFineInvernoNull()
            Me(Me.tableTabGestioneImpianto.DataFineInvernoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataInizioEstateNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.DataInizioEstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataInizioEstateNull()
            Me(Me.tableTabGestioneImpianto.DataInizioEstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataFineEstateNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.DataFineEstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataFineEstateNull()
            Me(Me.tableTabGestioneImpianto.DataFineEstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoFunzionamentoNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.TipoFunzionamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoFunzionamentoNull()
            Me(Me.tableTabGestioneImpianto.TipoFunzionamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetNTCNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.OffsetNTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetNTCNull()
            Me(Me.tableTabGestioneImpianto.OffsetNTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetPT1Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.OffsetPT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetPT1Null()
            Me(Me.tableTabGestioneImpianto.OffsetPT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetPT2Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.OffsetPT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetPT2Null()
            Me(Me.tableTabGestioneImpianto.OffsetPT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetPT3Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.OffsetPT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetPT3Null()
            Me(Me.tableTabGestioneImpianto.OffsetPT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistrazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.RegistrazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistrazioneNull()
            Me(Me.tableTabGestioneImpianto.RegistrazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInt_RegistrazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Int_RegistrazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInt_RegistrazioneNull()
            Me(Me.tableTabGestioneImpianto.Int_RegistrazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_FlagVari_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_PT1Null()
            Me(Me.tableTabGestioneImpianto.Alm_FlagVari_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_InDgt_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_PT1Null()
            Me(Me.tableTabGestioneImpianto.Alm_InDgt_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_Ritardo_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_PT1Null()
            Me(Me.tableTabGestioneImpianto.Alm_Ritardo_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_FlagVari_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_PT2Null()
            Me(Me.tableTabGestioneImpianto.Alm_FlagVari_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_InDgt_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_PT2Null()
            Me(Me.tableTabGestioneImpianto.Alm_InDgt_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_Ritardo_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_PT2Null()
            Me(Me.tableTabGestioneImpianto.Alm_Ritardo_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_FlagVari_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_PT3Null()
            Me(Me.tableTabGestioneImpianto.Alm_FlagVari_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_InDgt_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_PT3Null()
            Me(Me.tableTabGestioneImpianto.Alm_InDgt_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_Ritardo_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_PT3Null()
            Me(Me.tableTabGestioneImpianto.Alm_Ritardo_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_FlagVari_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_NTCNull()
            Me(Me.tableTabGestioneImpianto.Alm_FlagVari_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_InDgt_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_NTCNull()
            Me(Me.tableTabGestioneImpianto.Alm_InDgt_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_Ritardo_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_NTCNull()
            Me(Me.tableTabGestioneImpianto.Alm_Ritardo_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_FlagVari_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_0_10VNull()
            Me(Me.tableTabGestioneImpianto.Alm_FlagVari_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_InDgt_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_0_10VNull()
            Me(Me.tableTabGestioneImpianto.Alm_InDgt_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_Ritardo_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_0_10VNull()
            Me(Me.tableTabGestioneImpianto.Alm_Ritardo_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_FlagVari_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_4_20mANull()
            Me(Me.tableTabGestioneImpianto.Alm_FlagVari_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_InDgt_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_4_20mANull()
            Me(Me.tableTabGestioneImpianto.Alm_InDgt_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Alm_Ritardo_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_4_20mANull()
            Me(Me.tableTabGestioneImpianto.Alm_Ritardo_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabInstallazioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabInstallazione As TabInstallazioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabInstallazione = CType(Me.Table,TabInstallazioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDInst() As String
            Get
                Return CType(Me(Me.tableTabInstallazione.IDInstColumn),String)
            End Get
            Set
                Me(Me.tableTabInstallazione.IDInstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabInstallazione.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabInstallazione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabInstallazione.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabInstallazione.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabInstallazione.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabMasterBririzoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabMasterBririzo As TabMasterBririzoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabMasterBririzo = CType(Me.Table,TabMasterBririzoDataTable)
        End Sub
        
    End Class
    
End Class
