Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabStatoGestioneImpiantoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabStatoGestioneImpiantoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_FlagVari_PT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_FlagVari_PT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_InDgt_PT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_InDgt_PT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_Ritardo_PT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_Ritardo_PT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_FlagVari_PT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_FlagVari_PT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_InDgt_PT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_InDgt_PT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_Ritardo_PT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_Ritardo_PT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_FlagVari_PT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_FlagVari_PT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_InDgt_PT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_InDgt_PT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_Ritardo_PT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_Ritardo_PT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_FlagVari_NTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_FlagVari_NTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_InDgt_NTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_InDgt_NTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_Ritardo_NTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_Ritardo_NTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_FlagVari_0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_FlagVari_0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_InDgt_0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_InDgt_0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_Ritardo_0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_Ritardo_0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_FlagVari_4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_FlagVari_4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_InDgt_4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_InDgt_4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_Ritardo_4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_Ritardo_4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoLetturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoLettura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProgrammaOrarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgrammaOrario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpostazProgOrariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpostazProgOraria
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabStatoGestioneImpiantoRow
            Get
                Return CType(Me.Rows(index),TabStatoGestioneImpiantoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabStatoGestioneImpiantoRow(ByVal row As TabStatoGestioneImpiantoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabStatoGestioneImpiantoRow( _
                    ByVal IDMaster As String,  _
                    ByVal IndSlave1 As Short,  _
                    ByVal IndSlave2 As Short,  _
                    ByVal DataOra As Date,  _
                    ByVal Matricola As String,  _
                    ByVal Locazione As String,  _
                    ByVal RevFW As String,  _
                    ByVal ContatoreConfig As Integer,  _
                    ByVal Lingua As Byte,  _
                    ByVal SondaExt As Byte,  _
                    ByVal ImpostazioneIngressi As Byte,  _
                    ByVal Valore_0V As Single,  _
                    ByVal Valore_10V As Single,  _
                    ByVal Valore_4mA As Single,  _
                    ByVal Valore_20mA As Single,  _
                    ByVal Soglia_Alm_PT1_min As String,  _
                    ByVal Soglia_Alm_PT1_max As String,  _
                    ByVal Soglia_Alm_PT2_min As String,  _
                    ByVal Soglia_Alm_PT2_max As String,  _
                    ByVal Soglia_Alm_PT3_min As String,  _
                    ByVal Soglia_Alm_PT3_max As String,  _
                    ByVal Soglia_Alm_NTC_min As String,  _
                    ByVal Soglia_Alm_NTC_max As String,  _
                    ByVal Soglia_Alm_0_10V_min As String,  _
                    ByVal Soglia_Alm_0_10V_max As String,  _
                    ByVal Soglia_Alm_4_20mA_min As String,  _
                    ByVal Soglia_Alm_4_20mA_max As String,  _
                    ByVal AbilitazSMS_Alm As Integer,  _
                    ByVal DescrizioneInPT1 As String,  _
                    ByVal DescrizioneInPT2 As String,  _
                    ByVal DescrizioneInPT3 As String,  _
                    ByVal DescrizioneInNTC As String,  _
                    ByVal DescrizioneIn0_10V As String,  _
                    ByVal DescrizioneIn4_20mA As String,  _
                    ByVal UM_PT1 As String,  _
                    ByVal UM_PT2 As String,  _
                    ByVal UM_PT3 As String,  _
                    ByVal UM_NTC As String,  _
                    ByVal UM_0_10V As String,  _
                    ByVal UM_4_20mA As String,  _
                    ByVal DescrizioneOutP1 As String,  _
                    ByVal DescrizioneOutP2 As String,  _
                    ByVal DescrizioneOutPM As String,  _
                    ByVal DescrizioneOutV1 As String,  _
                    ByVal DescrizioneOutV2 As String,  _
                    ByVal DescrizioneOut0_10V As String,  _
                    ByVal DescrizioneOut4_20mA As String,  _
                    ByVal Stato_In_PT1_DGT1 As String,  _
                    ByVal Stato_In_PT2_DGT2 As String,  _
                    ByVal Stato_In_PT3_DGT3 As String,  _
                    ByVal Stato_In_NTC_DGT4 As String,  _
                    ByVal Stato_In_0_10V_DGT5 As String,  _
                    ByVal Stato_In_4_20mA As String,  _
                    ByVal Stato_Out_P1 As String,  _
                    ByVal Stato_Out_P2 As String,  _
                    ByVal Stato_Out_PM As String,  _
                    ByVal Stato_Out_V1 As String,  _
                    ByVal Stato_Out_V2 As String,  _
                    ByVal Stato_Out_0_10V As String,  _
                    ByVal Stato_Out_4_20mA As String,  _
                    ByVal Temperatura_Esterna As String,  _
                    ByVal TipoFunzionamento As Byte,  _
                    ByVal ContatoreTempoAttivazione_P1 As Integer,  _
                    ByVal ContatoreTempoAttivazione_P2 As Integer,  _
                    ByVal ContatoreTempoAttivazione_PM As Integer,  _
                    ByVal ContatoreTempoAttivazione_V1 As Integer,  _
                    ByVal ContatoreTempoAttivazione_V2 As Integer,  _
                    ByVal OffsetNTC As Single,  _
                    ByVal OffsetPT1 As Single,  _
                    ByVal OffsetPT2 As Single,  _
                    ByVal OffsetPT3 As Single,  _
                    ByVal ForzatureAttive As Integer,  _
                    ByVal SetPoint_V1 As String,  _
                    ByVal SetPoint_V2 As String,  _
                    ByVal SetPoint_0_10V As String,  _
                    ByVal SetPoint_4_20mA As String,  _
                    ByVal Registrazione As Byte,  _
                    ByVal Int_Registrazione As Integer,  _
                    ByVal TempAtt_V1 As String,  _
                    ByVal TempAtt_V2 As String,  _
                    ByVal TempAtt_0_10V As String,  _
                    ByVal TempAtt_4_20mA As String,  _
                    ByVal Allarmi As Long,  _
                    ByVal Alm_FlagVari_PT1 As Byte,  _
                    ByVal Alm_InDgt_PT1 As Byte,  _
                    ByVal Alm_Ritardo_PT1 As Byte,  _
                    ByVal Alm_FlagVari_PT2 As Byte,  _
                    ByVal Alm_InDgt_PT2 As Byte,  _
                    ByVal Alm_Ritardo_PT2 As Byte,  _
                    ByVal Alm_FlagVari_PT3 As Byte,  _
                    ByVal Alm_InDgt_PT3 As Byte,  _
                    ByVal Alm_Ritardo_PT3 As Byte,  _
                    ByVal Alm_FlagVari_NTC As Byte,  _
                    ByVal Alm_InDgt_NTC As Byte,  _
                    ByVal Alm_Ritardo_NTC As Byte,  _
                    ByVal Alm_FlagVari_0_10V As Byte,  _
                    ByVal Alm_InDgt_0_10V As Byte,  _
                    ByVal Alm_Ritardo_0_10V As Byte,  _
                    ByVal Alm_FlagVari_4_20mA As Byte,  _
                    ByVal Alm_InDgt_4_20mA As Byte,  _
                    ByVal Alm_Ritardo_4_20mA As Byte,  _
                    ByVal TipoLettura As Byte,  _
                    ByVal ProgrammaOrario As Byte,  _
                    ByVal ImpostazProgOraria As Byte) As TabStatoGestioneImpiantoRow
            Dim rowTabStatoGestioneImpiantoRow As TabStatoGestioneImpiantoRow = CType(Me.NewRow,TabStatoGestioneImpiantoRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, IndSlave1, IndSlave2, DataOra, Matricola, Locazione, RevFW, ContatoreConfig, Lingua, SondaExt, ImpostazioneIngressi, Valore_0V, Valore_10V, Valore_4mA, Valore_20mA, Soglia_Alm_PT1_min, Soglia_Alm_PT1_max, Soglia_Alm_PT2_min, Soglia_Alm_PT2_max, Soglia_Alm_PT3_min, Soglia_Alm_PT3_max, Soglia_Alm_NTC_min, Soglia_Alm_NTC_max, Soglia_Alm_0_10V_min, Soglia_Alm_0_10V_max, Soglia_Alm_4_20mA_min, Soglia_Alm_4_20mA_max, AbilitazSMS_Alm, DescrizioneInPT1, DescrizioneInPT2, DescrizioneInPT3, DescrizioneInNTC, DescrizioneIn0_10V, DescrizioneIn4_20mA, UM_PT1, UM_PT2, UM_PT3, UM_NTC, UM_0_10V, UM_4_20mA, DescrizioneOutP1, DescrizioneOutP2, DescrizioneOutPM, DescrizioneOutV1, DescrizioneOutV2, DescrizioneOut0_10V, DescrizioneOut4_20mA, Stato_In_PT1_DGT1, Stato_In_PT2_DGT2, Stato_In_PT3_DGT3, Stato_In_NTC_DGT4, Stato_In_0_10V_DGT5, Stato_In_4_20mA, Stato_Out_P1, Stato_Out_P2, Stato_Out_PM, Stato_Out_V1, Stato_Out_V2, Stato_Out_0_10V, Stato_Out_4_20mA, Temperatura_Esterna, TipoFunzionamento, ContatoreTempoAttivazione_P1, ContatoreTempoAttivazione_P2, ContatoreTempoAttivazione_PM, ContatoreTempoAttivazione_V1, ContatoreTempoAttivazione_V2, OffsetNTC, OffsetPT1, OffsetPT2, OffsetPT3, ForzatureAttive, SetPoint_V1, SetPoint_V2, SetPoint_0_10V, SetPoint_4_20mA, Registrazione, Int_Registrazione, TempAtt_V1, TempAtt_V2, TempAtt_0_10V, TempAtt_4_20mA, Allarmi, Alm_FlagVari_PT1, Alm_InDgt_PT1, Alm_Ritardo_PT1, Alm_FlagVari_PT2, Alm_InDgt_PT2, Alm_Ritardo_PT2, Alm_FlagVari_PT3, Alm_InDgt_PT3, Alm_Ritardo_PT3, Alm_FlagVari_NTC, Alm_InDgt_NTC, Alm_Ritardo_NTC, Alm_FlagVari_0_10V, Alm_InDgt_0_10V, Alm_Ritardo_0_10V, Alm_FlagVari_4_20mA, Alm_InDgt_4_20mA, Alm_Ritardo_4_20mA, TipoLettura, ProgrammaOrario, ImpostazProgOraria}
            rowTabStatoGestioneImpiantoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabStatoGestioneImpiantoRow)
            Return rowTabStatoGestioneImpiantoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDataOraIndSlave2IndSlave1( _
                    ByVal DataOra As Date,  _
                    ByVal IndSlave2 As Short,  _
                    ByVal IndSlave1 As Short) As TabStatoGestioneImpiantoRow
            Return CType(Me.Rows.Find(New Object() {DataOra, IndSlave2, IndSlave1}),TabStatoGestioneImpiantoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabStatoGestioneImpiantoDataTable = CType(MyBase.Clone,TabStatoGestioneImpiantoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabStatoGestioneImpiantoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnIndSlave1 = MyBase.Columns("IndSlave1")
            Me.columnIndSlave2 = MyBase.Columns("IndSlave2")
            Me.columnDataOra = MyBase.Columns("DataOra")
            Me.columnMatricola = MyBase.Columns("Matricola")
            Me.columnLocazione = MyBase.Columns("Locazione")
            Me.columnRevFW = MyBase.Columns("RevFW")
            Me.columnContatoreConfig = MyBase.Columns("ContatoreConfig")
            Me.columnLingua = MyBase.Columns("Lingua")
            Me.columnSondaExt = MyBase.Columns("SondaExt")
            Me.columnImpostazioneIngressi = MyBase.Columns("ImpostazioneIngressi")
            Me.columnValore_0V = MyBase.Columns("Valore_0V")
            Me.columnValore_10V = MyBase.Columns("Valore_10V")
            Me.columnValore_4mA = MyBase.Columns("Valore_4mA")
            Me.columnValore_20mA = MyBase.Columns("Valore_20mA")
            Me.columnSoglia_Alm_PT1_min = MyBase.Columns("Soglia_Alm_PT1_min")
            Me.columnSoglia_Alm_PT1_max = MyBase.Columns("Soglia_Alm_PT1_max")
            Me.columnSoglia_Alm_PT2_min = MyBase.Columns("Soglia_Alm_PT2_min")
            Me.columnSoglia_Alm_PT2_max = MyBase.Columns("Soglia_Alm_PT2_max")
            Me.columnSoglia_Alm_PT3_min = MyBase.Columns("Soglia_Alm_PT3_min")
            Me.columnSoglia_Alm_PT3_max = MyBase.Columns("Soglia_Alm_PT3_max")
            Me.columnSoglia_Alm_NTC_min = MyBase.Columns("Soglia_Alm_NTC_min")
            Me.columnSoglia_Alm_NTC_max = MyBase.Columns("Soglia_Alm_NTC_max")
            Me.columnSoglia_Alm_0_10V_min = MyBase.Columns("Soglia_Alm_0_10V_min")
            Me.columnSoglia_Alm_0_10V_max = MyBase.Columns("Soglia_Alm_0_10V_max")
            Me.columnSoglia_Alm_4_20mA_min = MyBase.Columns("Soglia_Alm_4_20mA_min")
            Me.columnSoglia_Alm_4_20mA_max = MyBase.Columns("Soglia_Alm_4_20mA_max")
            Me.columnAbilitazSMS_Alm = MyBase.Columns("AbilitazSMS_Alm")
            Me.columnDescrizioneInPT1 = MyBase.Columns("DescrizioneInPT1")
            Me.columnDescrizioneInPT2 = MyBase.Columns("DescrizioneInPT2")
            Me.columnDescrizioneInPT3 = MyBase.Columns("DescrizioneInPT3")
            Me.columnDescrizioneInNTC = MyBase.Columns("DescrizioneInNTC")
            Me.columnDescrizioneIn0_10V = MyBase.Columns("DescrizioneIn0_10V")
            Me.columnDescrizioneIn4_20mA = MyBase.Columns("DescrizioneIn4_20mA")
            Me.columnUM_PT1 = MyBase.Columns("UM_PT1")
            Me.columnUM_PT2 = MyBase.Columns("UM_PT2")
            Me.columnUM_PT3 = MyBase.Columns("UM_PT3")
            Me.columnUM_NTC = MyBase.Columns("UM_NTC")
            Me.columnUM_0_10V = MyBase.Columns("UM_0_10V")
            Me.columnUM_4_20mA = MyBase.Columns("UM_4_20mA")
            Me.columnDescrizioneOutP1 = MyBase.Columns("DescrizioneOutP1")
            Me.columnDescrizioneOutP2 = MyBase.Columns("DescrizioneOutP2")
            Me.columnDescrizioneOutPM = MyBase.Columns("DescrizioneOutPM")
            Me.columnDescrizioneOutV1 = MyBase.Columns("DescrizioneOutV1")
            Me.columnDescrizioneOutV2 = MyBase.Columns("DescrizioneOutV2")
            Me.columnDescrizioneOut0_10V = MyBase.Columns("DescrizioneOut0_10V")
            Me.columnDescrizioneOut4_20mA = MyBase.Columns("DescrizioneOut4_20mA")
            Me.columnStato_In_PT1_DGT1 = MyBase.Columns("Stato_In_PT1_DGT1")
            Me.columnStato_In_PT2_DGT2 = MyBase.Columns("Stato_In_PT2_DGT2")
            Me.columnStato_In_PT3_DGT3 = MyBase.Columns("Stato_In_PT3_DGT3")
            Me.columnStato_In_NTC_DGT4 = MyBase.Columns("Stato_In_NTC_DGT4")
            Me.columnStato_In_0_10V_DGT5 = MyBase.Columns("Stato_In_0_10V_DGT5")
            Me.columnStato_In_4_20mA = MyBase.Columns("Stato_In_4_20mA")
            Me.columnStato_Out_P1 = MyBase.Columns("Stato_Out_P1")
            Me.columnStato_Out_P2 = MyBase.Columns("Stato_Out_P2")
            Me.columnStato_Out_PM = MyBase.Columns("Stato_Out_PM")
            Me.columnStato_Out_V1 = MyBase.Columns("Stato_Out_V1")
            Me.columnStato_Out_V2 = MyBase.Columns("Stato_Out_V2")
            Me.columnStato_Out_0_10V = MyBase.Columns("Stato_Out_0_10V")
            Me.columnStato_Out_4_20mA = MyBase.Columns("Stato_Out_4_20mA")
            Me.columnTemperatura_Esterna = MyBase.Columns("Temperatura_Esterna")
            Me.columnTipoFunzionamento = MyBase.Columns("TipoFunzionamento")
            Me.columnContatoreTempoAttivazione_P1 = MyBase.Columns("ContatoreTempoAttivazione_P1")
            Me.columnContatoreTempoAttivazione_P2 = MyBase.Columns("ContatoreTempoAttivazione_P2")
            Me.columnContatoreTempoAttivazione_PM = MyBase.Columns("ContatoreTempoAttivazione_PM")
            Me.columnContatoreTempoAttivazione_V1 = MyBase.Columns("ContatoreTempoAttivazione_V1")
            Me.columnContatoreTempoAttivazione_V2 = MyBase.Columns("ContatoreTempoAttivazione_V2")
            Me.columnOffsetNTC = MyBase.Columns("OffsetNTC")
            Me.columnOffsetPT1 = MyBase.Columns("OffsetPT1")
            Me.columnOffsetPT2 = MyBase.Columns("OffsetPT2")
            Me.columnOffsetPT3 = MyBase.Columns("OffsetPT3")
            Me.columnForzatureAttive = MyBase.Columns("ForzatureAttive")
            Me.columnSetPoint_V1 = MyBase.Columns("SetPoint_V1")
            Me.columnSetPoint_V2 = MyBase.Columns("SetPoint_V2")
            Me.columnSetPoint_0_10V = MyBase.Columns("SetPoint_0_10V")
            Me.columnSetPoint_4_20mA = MyBase.Columns("SetPoint_4_20mA")
            Me.columnRegistrazione = MyBase.Columns("Registrazione")
            Me.columnInt_Registrazione = MyBase.Columns("Int_Registrazione")
            Me.columnTempAtt_V1 = MyBase.Columns("TempAtt_V1")
            Me.columnTempAtt_V2 = MyBase.Columns("TempAtt_V2")
            Me.columnTempAtt_0_10V = MyBase.Columns("TempAtt_0_10V")
            Me.columnTempAtt_4_20mA = MyBase.Columns("TempAtt_4_20mA")
            Me.columnAllarmi = MyBase.Columns("Allarmi")
            Me.columnAlm_FlagVari_PT1 = MyBase.Columns("Alm_FlagVari_PT1")
            Me.columnAlm_InDgt_PT1 = MyBase.Columns("Alm_InDgt_PT1")
            Me.columnAlm_Ritardo_PT1 = MyBase.Columns("Alm_Ritardo_PT1")
            Me.columnAlm_FlagVari_PT2 = MyBase.Columns("Alm_FlagVari_PT2")
            Me.columnAlm_InDgt_PT2 = MyBase.Columns("Alm_InDgt_PT2")
            Me.columnAlm_Ritardo_PT2 = MyBase.Columns("Alm_Ritardo_PT2")
            Me.columnAlm_FlagVari_PT3 = MyBase.Columns("Alm_FlagVari_PT3")
            Me.columnAlm_InDgt_PT3 = MyBase.Columns("Alm_InDgt_PT3")
            Me.columnAlm_Ritardo_PT3 = MyBase.Columns("Alm_Ritardo_PT3")
            Me.columnAlm_FlagVari_NTC = MyBase.Columns("Alm_FlagVari_NTC")
            Me.columnAlm_InDgt_NTC = MyBase.Columns("Alm_InDgt_NTC")
            Me.columnAlm_Ritardo_NTC = MyBase.Columns("Alm_Ritardo_NTC")
            Me.columnAlm_FlagVari_0_10V = MyBase.Columns("Alm_FlagVari_0_10V")
            Me.columnAlm_InDgt_0_10V = MyBase.Columns("Alm_InDgt_0_10V")
            Me.columnAlm_Ritardo_0_10V = MyBase.Columns("Alm_Ritardo_0_10V")
            Me.columnAlm_FlagVari_4_20mA = MyBase.Columns("Alm_FlagVari_4_20mA")
            Me.columnAlm_InDgt_4_20mA = MyBase.Columns("Alm_InDgt_4_20mA")
            Me.columnAlm_Ritardo_4_20mA = MyBase.Columns("Alm_Ritardo_4_20mA")
            Me.columnTipoLettura = MyBase.Columns("TipoLettura")
            Me.columnProgrammaOrario = MyBase.Columns("ProgrammaOrario")
            Me.columnImpostazProgOraria = MyBase.Columns("ImpostazProgOraria")
        End Sub
        
    End Class
    
End Class
