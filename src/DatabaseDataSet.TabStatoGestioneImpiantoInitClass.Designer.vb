Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabStatoGestioneImpiantoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabStatoGestioneImpiantoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnIndSlave1 = New Global.System.Data.DataColumn("IndSlave1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave1)
            Me.columnIndSlave2 = New Global.System.Data.DataColumn("IndSlave2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave2)
            Me.columnDataOra = New Global.System.Data.DataColumn("DataOra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOra)
            Me.columnMatricola = New Global.System.Data.DataColumn("Matricola", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricola)
            Me.columnLocazione = New Global.System.Data.DataColumn("Locazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocazione)
            Me.columnRevFW = New Global.System.Data.DataColumn("RevFW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevFW)
            Me.columnContatoreConfig = New Global.System.Data.DataColumn("ContatoreConfig", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreConfig)
            Me.columnLingua = New Global.System.Data.DataColumn("Lingua", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLingua)
            Me.columnSondaExt = New Global.System.Data.DataColumn("SondaExt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSondaExt)
            Me.columnImpostazioneIngressi = New Global.System.Data.DataColumn("ImpostazioneIngressi", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostazioneIngressi)
            Me.columnValore_0V = New Global.System.Data.DataColumn("Valore_0V", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore_0V)
            Me.columnValore_10V = New Global.System.Data.DataColumn("Valore_10V", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore_10V)
            Me.columnValore_4mA = New Global.System.Data.DataColumn("Valore_4mA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore_4mA)
            Me.columnValore_20mA = New Global.System.Data.DataColumn("Valore_20mA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore_20mA)
            Me.columnSoglia_Alm_PT1_min = New Global.System.Data.DataColumn("Soglia_Alm_PT1_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_PT1_min)
            Me.columnSoglia_Alm_PT1_max = New Global.System.Data.DataColumn("Soglia_Alm_PT1_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_PT1_max)
            Me.columnSoglia_Alm_PT2_min = New Global.System.Data.DataColumn("Soglia_Alm_PT2_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_PT2_min)
            Me.columnSoglia_Alm_PT2_max = New Global.System.Data.DataColumn("Soglia_Alm_PT2_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_PT2_max)
            Me.columnSoglia_Alm_PT3_min = New Global.System.Data.DataColumn("Soglia_Alm_PT3_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_PT3_min)
            Me.columnSoglia_Alm_PT3_max = New Global.System.Data.DataColumn("Soglia_Alm_PT3_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_PT3_max)
            Me.columnSoglia_Alm_NTC_min = New Global.System.Data.DataColumn("Soglia_Alm_NTC_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_NTC_min)
            Me.columnSoglia_Alm_NTC_max = New Global.System.Data.DataColumn("Soglia_Alm_NTC_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_NTC_max)
            Me.columnSoglia_Alm_0_10V_min = New Global.System.Data.DataColumn("Soglia_Alm_0_10V_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_0_10V_min)
            Me.columnSoglia_Alm_0_10V_max = New Global.System.Data.DataColumn("Soglia_Alm_0_10V_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_0_10V_max)
            Me.columnSoglia_Alm_4_20mA_min = New Global.System.Data.DataColumn("Soglia_Alm_4_20mA_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_4_20mA_min)
            Me.columnSoglia_Alm_4_20mA_max = New Global.System.Data.DataColumn("Soglia_Alm_4_20mA_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_4_20mA_max)
            Me.columnAbilitazSMS_Alm = New Global.System.Data.DataColumn("AbilitazSMS_Alm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbilitazSMS_Alm)
            Me.columnDescrizioneInPT1 = New Global.System.Data.DataColumn("DescrizioneInPT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneInPT1)
            Me.columnDescrizioneInPT2 = New Global.System.Data.DataColumn("DescrizioneInPT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneInPT2)
            Me.columnDescrizioneInPT3 = New Global.System.Data.DataColumn("DescrizioneInPT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneInPT3)
            Me.columnDescrizioneInNTC = New Global.System.Data.DataColumn("DescrizioneInNTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneInNTC)
            Me.columnDescrizioneIn0_10V = New Global.System.Data.DataColumn("DescrizioneIn0_10V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneIn0_10V)
            Me.columnDescrizioneIn4_20mA = New Global.System.Data.DataColumn("DescrizioneIn4_20mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneIn4_20mA)
            Me.columnUM_PT1 = New Global.System.Data.DataColumn("UM_PT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM_PT1)
            Me.columnUM_PT2 = New Global.System.Data.DataColumn("UM_PT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM_PT2)
            Me.columnUM_PT3 = New Global.System.Data.DataColumn("UM_PT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM_PT3)
            Me.columnUM_NTC = New Global.System.Data.DataColumn("UM_NTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM_NTC)
            Me.columnUM_0_10V = New Global.System.Data.DataColumn("UM_0_10V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM_0_10V)
            Me.columnUM_4_20mA = New Global.System.Data.DataColumn("UM_4_20mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM_4_20mA)
            Me.columnDescrizioneOutP1 = New Global.System.Data.DataColumn("DescrizioneOutP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneOutP1)
            Me.columnDescrizioneOutP2 = New Global.System.Data.DataColumn("DescrizioneOutP2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneOutP2)
            Me.columnDescrizioneOutPM = New Global.System.Data.DataColumn("DescrizioneOutPM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneOutPM)
            Me.columnDescrizioneOutV1 = New Global.System.Data.DataColumn("DescrizioneOutV1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneOutV1)
            Me.columnDescrizioneOutV2 = New Global.System.Data.DataColumn("DescrizioneOutV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneOutV2)
            Me.columnDescrizioneOut0_10V = New Global.System.Data.DataColumn("DescrizioneOut0_10V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneOut0_10V)
            Me.columnDescrizioneOut4_20mA = New Global.System.Data.DataColumn("DescrizioneOut4_20mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneOut4_20mA)
            Me.columnStato_In_PT1_DGT1 = New Global.System.Data.DataColumn("Stato_In_PT1_DGT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_In_PT1_DGT1)
            Me.columnStato_In_PT2_DGT2 = New Global.System.Data.DataColumn("Stato_In_PT2_DGT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_In_PT2_DGT2)
            Me.columnStato_In_PT3_DGT3 = New Global.System.Data.DataColumn("Stato_In_PT3_DGT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_In_PT3_DGT3)
            Me.columnStato_In_NTC_DGT4 = New Global.System.Data.DataColumn("Stato_In_NTC_DGT4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_In_NTC_DGT4)
            Me.columnStato_In_0_10V_DGT5 = New Global.System.Data.DataColumn("Stato_In_0_10V_DGT5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_In_0_10V_DGT5)
            Me.columnStato_In_4_20mA = New Global.System.Data.DataColumn("Stato_In_4_20mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_In_4_20mA)
            Me.columnStato_Out_P1 = New Global.System.Data.DataColumn("Stato_Out_P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_Out_P1)
            Me.columnStato_Out_P2 = New Global.System.Data.DataColumn("Stato_Out_P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_Out_P2)
            Me.columnStato_Out_PM = New Global.System.Data.DataColumn("Stato_Out_PM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_Out_PM)
            Me.columnStato_Out_V1 = New Global.System.Data.DataColumn("Stato_Out_V1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_Out_V1)
            Me.columnStato_Out_V2 = New Global.System.Data.DataColumn("Stato_Out_V2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_Out_V2)
            Me.columnStato_Out_0_10V = New Global.System.Data.DataColumn("Stato_Out_0_10V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_Out_0_10V)
            Me.columnStato_Out_4_20mA = New Global.System.Data.DataColumn("Stato_Out_4_20mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato_Out_4_20mA)
            Me.columnTemperatura_Esterna = New Global.System.Data.DataColumn("Temperatura_Esterna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura_Esterna)
            Me.columnTipoFunzionamento = New Global.System.Data.DataColumn("TipoFunzionamento", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFunzionamento)
            Me.columnContatoreTempoAttivazione_P1 = New Global.System.Data.DataColumn("ContatoreTempoAttivazione_P1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreTempoAttivazione_P1)
            Me.columnContatoreTempoAttivazione_P2 = New Global.System.Data.DataColumn("ContatoreTempoAttivazione_P2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreTempoAttivazione_P2)
            Me.columnContatoreTempoAttivazione_PM = New Global.System.Data.DataColumn("ContatoreTempoAttivazione_PM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreTempoAttivazione_PM)
            Me.columnContatoreTempoAttivazione_V1 = New Global.System.Data.DataColumn("ContatoreTempoAttivazione_V1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreTempoAttivazione_V1)
            Me.columnContatoreTempoAttivazione_V2 = New Global.System.Data.DataColumn("ContatoreTempoAttivazione_V2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreTempoAttivazione_V2)
            Me.columnOffsetNTC = New Global.System.Data.DataColumn("OffsetNTC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffsetNTC)
            Me.columnOffsetPT1 = New Global.System.Data.DataColumn("OffsetPT1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffsetPT1)
            Me.columnOffsetPT2 = New Global.System.Data.DataColumn("OffsetPT2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffsetPT2)
            Me.columnOffsetPT3 = New Global.System.Data.DataColumn("OffsetPT3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffsetPT3)
            Me.columnForzatureAttive = New Global.System.Data.DataColumn("ForzatureAttive", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForzatureAttive)
            Me.columnSetPoint_V1 = New Global.System.Data.DataColumn("SetPoint_V1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetPoint_V1)
            Me.columnSetPoint_V2 = New Global.System.Data.DataColumn("SetPoint_V2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetPoint_V2)
            Me.columnSetPoint_0_10V = New Global.System.Data.DataColumn("SetPoint_0_10V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetPoint_0_10V)
            Me.columnSetPoint_4_20mA = New Global.System.Data.DataColumn("SetPoint_4_20mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetPoint_4_20mA)
            Me.columnRegistrazione = New Global.System.Data.DataColumn("Registrazione", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrazione)
            Me.columnInt_Registrazione = New Global.System.Data.DataColumn("Int_Registrazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInt_Registrazione)
            Me.columnTempAtt_V1 = New Global.System.Data.DataColumn("TempAtt_V1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAtt_V1)
            Me.columnTempAtt_V2 = New Global.System.Data.DataColumn("TempAtt_V2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAtt_V2)
            Me.columnTempAtt_0_10V = New Global.System.Data.DataColumn("TempAtt_0_10V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAtt_0_10V)
            Me.columnTempAtt_4_20mA = New Global.System.Data.DataColumn("TempAtt_4_20mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAtt_4_20mA)
            Me.columnAllarmi = New Global.System.Data.DataColumn("Allarmi", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllarmi)
            Me.columnAlm_FlagVari_PT1 = New Global.System.Data.DataColumn("Alm_FlagVari_PT1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_FlagVari_PT1)
            Me.columnAlm_InDgt_PT1 = New Global.System.Data.DataColumn("Alm_InDgt_PT1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_InDgt_PT1)
            Me.columnAlm_Ritardo_PT1 = New Global.System.Data.DataColumn("Alm_Ritardo_PT1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_Ritardo_PT1)
            Me.columnAlm_FlagVari_PT2 = New Global.System.Data.DataColumn("Alm_FlagVari_PT2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_FlagVari_PT2)
            Me.columnAlm_InDgt_PT2 = New Global.System.Data.DataColumn("Alm_InDgt_PT2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_InDgt_PT2)
            Me.columnAlm_Ritardo_PT2 = New Global.System.Data.DataColumn("Alm_Ritardo_PT2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_Ritardo_PT2)
            Me.columnAlm_FlagVari_PT3 = New Global.System.Data.DataColumn("Alm_FlagVari_PT3", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_FlagVari_PT3)
            Me.columnAlm_InDgt_PT3 = New Global.System.Data.DataColumn("Alm_InDgt_PT3", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_InDgt_PT3)
            Me.columnAlm_Ritardo_PT3 = New Global.System.Data.DataColumn("Alm_Ritardo_PT3", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_Ritardo_PT3)
            Me.columnAlm_FlagVari_NTC = New Global.System.Data.DataColumn("Alm_FlagVari_NTC", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_FlagVari_NTC)
            Me.columnAlm_InDgt_NTC = New Global.System.Data.DataColumn("Alm_InDgt_NTC", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_InDgt_NTC)
            Me.columnAlm_Ritardo_NTC = New Global.System.Data.DataColumn("Alm_Ritardo_NTC", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_Ritardo_NTC)
            Me.columnAlm_FlagVari_0_10V = New Global.System.Data.DataColumn("Alm_FlagVari_0_10V", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_FlagVari_0_10V)
            Me.columnAlm_InDgt_0_10V = New Global.System.Data.DataColumn("Alm_InDgt_0_10V", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_InDgt_0_10V)
            Me.columnAlm_Ritardo_0_10V = New Global.System.Data.DataColumn("Alm_Ritardo_0_10V", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_Ritardo_0_10V)
            Me.columnAlm_FlagVari_4_20mA = New Global.System.Data.DataColumn("Alm_FlagVari_4_20mA", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_FlagVari_4_20mA)
            Me.columnAlm_InDgt_4_20mA = New Global.System.Data.DataColumn("Alm_InDgt_4_20mA", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_InDgt_4_20mA)
            Me.columnAlm_Ritardo_4_20mA = New Global.System.Data.DataColumn("Alm_Ritardo_4_20mA", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_Ritardo_4_20mA)
            Me.columnTipoLettura = New Global.System.Data.DataColumn("TipoLettura", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoLettura)
            Me.columnProgrammaOrario = New Global.System.Data.DataColumn("ProgrammaOrario", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgrammaOrario)
            Me.columnImpostazProgOraria = New Global.System.Data.DataColumn("ImpostazProgOraria", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostazProgOraria)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDataOra, Me.columnIndSlave2, Me.columnIndSlave1}, true))
            Me.columnIDMaster.MaxLength = 100
            Me.columnIndSlave1.AllowDBNull = false
            Me.columnIndSlave2.AllowDBNull = false
            Me.columnDataOra.AllowDBNull = false
            Me.columnMatricola.MaxLength = 100
            Me.columnLocazione.MaxLength = 100
            Me.columnRevFW.MaxLength = 100
            Me.columnDescrizioneInPT1.MaxLength = 100
            Me.columnDescrizioneInPT2.MaxLength = 100
            Me.columnDescrizioneInPT3.MaxLength = 100
            Me.columnDescrizioneInNTC.MaxLength = 100
            Me.columnDescrizioneIn0_10V.MaxLength = 100
            Me.columnDescrizioneIn4_20mA.MaxLength = 100
            Me.columnUM_PT1.MaxLength = 100
            Me.columnUM_PT2.MaxLength = 100
            Me.columnUM_PT3.MaxLength = 100
            Me.columnUM_NTC.MaxLength = 100
            Me.columnUM_0_10V.MaxLength = 100
            Me.columnUM_4_20mA.MaxLength = 100
            Me.columnDescrizioneOutP1.MaxLength = 100
            Me.columnDescrizioneOutP2.MaxLength = 100
            Me.columnDescrizioneOutPM.MaxLength = 100
            Me.columnDescrizioneOutV1.MaxLength = 100
            Me.columnDescrizioneOutV2.MaxLength = 100
            Me.columnDescrizioneOut0_10V.MaxLength = 100
            Me.columnDescrizioneOut4_20mA.MaxLength = 100
            Me.columnStato_In_PT1_DGT1.MaxLength = 100
            Me.columnStato_In_PT2_DGT2.MaxLength = 100
            Me.columnStato_In_PT3_DGT3.MaxLength = 100
            Me.columnStato_In_NTC_DGT4.MaxLength = 100
            Me.columnStato_In_0_10V_DGT5.MaxLength = 100
            Me.columnStato_In_4_20mA.MaxLength = 100
            Me.columnStato_Out_P1.MaxLength = 100
            Me.columnStato_Out_P2.MaxLength = 100
            Me.columnStato_Out_PM.MaxLength = 100
            Me.columnStato_Out_V1.MaxLength = 100
            Me.columnStato_Out_V2.MaxLength = 100
            Me.columnStato_Out_0_10V.MaxLength = 100
            Me.columnStato_Out_4_20mA.MaxLength = 100
            Me.columnTemperatura_Esterna.MaxLength = 100
            Me.columnSetPoint_V1.MaxLength = 10
            Me.columnSetPoint_V2.MaxLength = 10
            Me.columnSetPoint_0_10V.MaxLength = 10
            Me.columnSetPoint_4_20mA.MaxLength = 10
            Me.columnTempAtt_V1.MaxLength = 10
            Me.columnTempAtt_V2.MaxLength = 10
            Me.columnTempAtt_0_10V.MaxLength = 10
            Me.columnTempAtt_4_20mA.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabStatoGestioneImpiantoRow() As TabStatoGestioneImpiantoRow
            Return CType(Me.NewRow,TabStatoGestioneImpiantoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabStatoGestioneImpiantoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabStatoGestioneImpiantoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TabStatoGestioneImpiantoRowChanged(Me, New TabStatoGestioneImpiantoRowChangeEvent(CType(e.Row,TabStatoGestioneImpiantoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TabStatoGestioneImpiantoRowChanging(Me, New TabStatoGestioneImpiantoRowChangeEvent(CType(e.Row,TabStatoGestioneImpiantoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TabStatoGestioneImpiantoRowDeleted(Me, New TabStatoGestioneImpiantoRowChangeEvent(CType(e.Row,TabStatoGestioneImpiantoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TabStatoGestioneImpiantoRowDeleting(Me, New TabStatoGestioneImpiantoRowChangeEvent(CType(e.Row,TabStatoGestioneImpiantoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabStatoGestioneImpiantoRow(ByVal row As TabStatoGestioneImpiantoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
