Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabStatoGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneOutPMNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneOutPMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneOutPMNull()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutPMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneOutV1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneOutV1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneOutV1Null()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutV1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneOutV2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneOutV2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneOutV2Null()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutV2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneOut0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneOut0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneOut0_10VNull()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneOut0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneOut4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneOut4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneOut4_20mANull()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneOut4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_In_PT1_DGT1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_In_PT1_DGT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_In_PT1_DGT1Null()
            Me(Me.tableTabStatoGestioneImpianto.Stato_In_PT1_DGT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_In_PT2_DGT2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_In_PT2_DGT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_In_PT2_DGT2Null()
            Me(Me.tableTabStatoGestioneImpianto.Stato_In_PT2_DGT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_In_PT3_DGT3Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_In_PT3_DGT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_In_PT3_DGT3Null()
            Me(Me.tableTabStatoGestioneImpianto.Stato_In_PT3_DGT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_In_NTC_DGT4Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_In_NTC_DGT4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_In_NTC_DGT4Null()
            Me(Me.tableTabStatoGestioneImpianto.Stato_In_NTC_DGT4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_In_0_10V_DGT5Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_In_0_10V_DGT5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_In_0_10V_DGT5Null()
            Me(Me.tableTabStatoGestioneImpianto.Stato_In_0_10V_DGT5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_In_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_In_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_In_4_20mANull()
            Me(Me.tableTabStatoGestioneImpianto.Stato_In_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_Out_P1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_Out_P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_Out_P1Null()
            Me(Me.tableTabStatoGestioneImpianto.Stato_Out_P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_Out_P2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_Out_P2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_Out_P2Null()
            Me(Me.tableTabStatoGestioneImpianto.Stato_Out_P2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_Out_PMNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_Out_PMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_Out_PMNull()
            Me(Me.tableTabStatoGestioneImpianto.Stato_Out_PMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_Out_V1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_Out_V1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_Out_V1Null()
            Me(Me.tableTabStatoGestioneImpianto.Stato_Out_V1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_Out_V2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_Out_V2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_Out_V2Null()
            Me(Me.tableTabStatoGestioneImpianto.Stato_Out_V2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_Out_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_Out_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_Out_0_10VNull()
            Me(Me.tableTabStatoGestioneImpianto.Stato_Out_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_Out_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Stato_Out_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_Out_4_20mANull()
            Me(Me.tableTabStatoGestioneImpianto.Stato_Out_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatura_EsternaNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Temperatura_EsternaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatura_EsternaNull()
            Me(Me.tableTabStatoGestioneImpianto.Temperatura_EsternaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoFunzionamentoNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.TipoFunzionamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoFunzionamentoNull()
            Me(Me.tableTabStatoGestioneImpianto.TipoFunzionamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreTempoAttivazione_P1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreTempoAttivazione_P1Null()
            Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreTempoAttivazione_P2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_P2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreTempoAttivazione_P2Null()
            Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_P2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreTempoAttivazione_PMNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_PMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreTempoAttivazione_PMNull()
            Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_PMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreTempoAttivazione_V1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_V1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreTempoAttivazione_V1Null()
            Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_V1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreTempoAttivazione_V2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_V2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreTempoAttivazione_V2Null()
            Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_V2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetNTCNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.OffsetNTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetNTCNull()
            Me(Me.tableTabStatoGestioneImpianto.OffsetNTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetPT1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.OffsetPT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetPT1Null()
            Me(Me.tableTabStatoGestioneImpianto.OffsetPT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetPT2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.OffsetPT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetPT2Null()
            Me(Me.tableTabStatoGestioneImpianto.OffsetPT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetPT3Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.OffsetPT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetPT3Null()
            Me(Me.tableTabStatoGestioneImpianto.OffsetPT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForzatureAttiveNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.ForzatureAttiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForzatureAttiveNull()
            Me(Me.tableTabStatoGestioneImpianto.ForzatureAttiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetPoint_V1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.SetPoint_V1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetPoint_V1Null()
            Me(Me.tableTabStatoGestioneImpianto.SetPoint_V1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetPoint_V2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.SetPoint_V2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetPoint_V2Null()
            Me(Me.tableTabStatoGestioneImpianto.SetPoint_V2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetPoint_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.SetPoint_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetPoint_0_10VNull()
            Me(Me.tableTabStatoGestioneImpianto.SetPoint_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetPoint_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.SetPoint_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetPoint_4_20mANull()
            Me(Me.tableTabStatoGestioneImpianto.SetPoint_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistrazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.RegistrazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistrazioneNull()
            Me(Me.tableTabStatoGestioneImpianto.RegistrazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInt_RegistrazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Int_RegistrazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInt_RegistrazioneNull()
            Me(Me.tableTabStatoGestioneImpianto.Int_RegistrazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAtt_V1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.TempAtt_V1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAtt_V1Null()
            Me(Me.tableTabStatoGestioneImpianto.TempAtt_V1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAtt_V2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.TempAtt_V2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAtt_V2Null()
            Me(Me.tableTabStatoGestioneImpianto.TempAtt_V2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAtt_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.TempAtt_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAtt_0_10VNull()
            Me(Me.tableTabStatoGestioneImpianto.TempAtt_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAtt_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.TempAtt_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAtt_4_20mANull()
            Me(Me.tableTabStatoGestioneImpianto.TempAtt_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllarmiNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.AllarmiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllarmiNull()
            Me(Me.tableTabStatoGestioneImpianto.AllarmiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_PT1Null()
            Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_InDgt_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_PT1Null()
            Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_PT1Null()
            Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_PT2Null()
            Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_InDgt_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_PT2Null()
            Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_PT2Null()
            Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_PT3Null()
            Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_InDgt_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_PT3Null()
            Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_PT3Null()
            Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_NTCNull()
            Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_InDgt_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_NTCNull()
            Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_NTCNull()
            Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_0_10VNull()
            Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_InDgt_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_0_10VNull()
            Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_0_10VNull()
            Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_4_20mANull()
            Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_InDgt_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_4_20mANull()
            Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_4_20mANull()
            Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoLetturaNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.TipoLetturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoLetturaNull()
            Me(Me.tableTabStatoGestioneImpianto.TipoLetturaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
