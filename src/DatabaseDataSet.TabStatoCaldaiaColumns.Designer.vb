Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabStatoCaldaiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabStatoCaldaiaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempSetManualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempSetManuale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_NTC_minColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_NTC_min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_NTC_maxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_NTC_max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_PT1_minColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_PT1_min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_PT1_maxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_PT1_max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_PT2_minColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_PT2_min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_PT2_maxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_PT2_max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_PT3_minColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_PT3_min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_PT3_maxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_PT3_max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_010V_minColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_010V_min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_010V_maxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_010V_max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_SMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlm_SMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegistrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Int_RegistrazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInt_Registrazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeIn0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeIn0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperatura_ProgOrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura_ProgOr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperatura_ClimaticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura_Climatico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperatura_EsternaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura_Esterna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stadio_ModulazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStadio_Modulazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreTempoAttivazioneR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreTempoAttivazioneR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreTempoAttivazioneR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreTempoAttivazioneR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoBruciatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoBruciatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlagVariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagVari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitaMisuraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitaMisura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneInNTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneInNTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneInPT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneInPT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneInPT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneInPT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneIn010VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneIn010V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneOutR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneOutR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneOutR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneOutR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mix_SetPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMix_SetPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mix_TempAttualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMix_TempAttuale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mix_AperturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMix_Apertura
            End Get
        End Property
        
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
        Public ReadOnly Property AllarmiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllarmi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoLetturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoLettura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpostazProgrOrariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpostazProgrOraria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PotenzaSegnaleGSMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenzaSegnaleGSM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Temp_SondaFumiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Temp_SondaFumi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contatore_PesoImpulsoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatore_PesoImpulso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contatore_SogliaAllarmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatore_SogliaAllarme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contatore_TempoResetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatore_TempoReset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contatore_TotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatore_Totale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contatore_ParzialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatore_Parziale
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As TabStatoCaldaiaRow
            Get
                Return CType(Me.Rows(index),TabStatoCaldaiaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabStatoCaldaiaRow(ByVal row As TabStatoCaldaiaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabStatoCaldaiaRow( _
                    ByVal IDMaster As String,  _
                    ByVal IndSlave1 As Short,  _
                    ByVal IndSlave2 As Short,  _
                    ByVal DataOra As Date,  _
                    ByVal Stato As Byte,  _
                    ByVal InDigitali As Byte,  _
                    ByVal In_NTC As String,  _
                    ByVal In_PT1 As String,  _
                    ByVal In_PT2 As String,  _
                    ByVal In_PT3 As String,  _
                    ByVal In_010V As String,  _
                    ByVal OutDigit As Byte,  _
                    ByVal RichiesteAttive As Integer,  _
                    ByVal Temperatura_PF1 As Byte,  _
                    ByVal Temperatura_PF2 As Byte,  _
                    ByVal Temperatura_010V As Byte,  _
                    ByVal Temperatura_Sanit As Byte,  _
                    ByVal Temperatura_Mix As Byte,  _
                    ByVal Potenza_Cascata As Byte,  _
                    ByVal ProgrammaOrario As Byte,  _
                    ByVal NumeroStart As Integer,  _
                    ByVal OreFunz As Integer,  _
                    ByVal ForzatureAttive As Byte,  _
                    ByVal TipoFunzionamento As Byte,  _
                    ByVal TempSetManuale As Byte,  _
                    ByVal Soglia_Alm_NTC_min As String,  _
                    ByVal Soglia_Alm_NTC_max As String,  _
                    ByVal Soglia_Alm_PT1_min As String,  _
                    ByVal Soglia_Alm_PT1_max As String,  _
                    ByVal Soglia_Alm_PT2_min As String,  _
                    ByVal Soglia_Alm_PT2_max As String,  _
                    ByVal Soglia_Alm_PT3_min As String,  _
                    ByVal Soglia_Alm_PT3_max As String,  _
                    ByVal Soglia_Alm_010V_min As String,  _
                    ByVal Soglia_Alm_010V_max As String,  _
                    ByVal Alm_SMS As Integer,  _
                    ByVal Registrazione As Byte,  _
                    ByVal Int_Registrazioni As Integer,  _
                    ByVal NomeIn0_10V As String,  _
                    ByVal Temperatura_ProgOr As Byte,  _
                    ByVal Temperatura_Climatico As Byte,  _
                    ByVal Temperatura_Esterna As String,  _
                    ByVal Stadio_Modulazione As Byte,  _
                    ByVal P_0_10V As Byte,  _
                    ByVal ContatoreTempoAttivazioneR1 As Integer,  _
                    ByVal ContatoreTempoAttivazioneR2 As Integer,  _
                    ByVal TipoBruciatore As Byte,  _
                    ByVal FlagVari As Integer,  _
                    ByVal UnitaMisura As String,  _
                    ByVal DescrizioneInNTC As Integer,  _
                    ByVal DescrizioneInPT2 As Integer,  _
                    ByVal DescrizioneInPT3 As Integer,  _
                    ByVal DescrizioneIn010V As Integer,  _
                    ByVal DescrizioneOutR1 As Byte,  _
                    ByVal DescrizioneOutR2 As Byte,  _
                    ByVal Mix_SetPoint As String,  _
                    ByVal Mix_TempAttuale As String,  _
                    ByVal Mix_Apertura As Byte,  _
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
                    ByVal Allarmi As Long,  _
                    ByVal TipoLettura As Byte,  _
                    ByVal ImpostazProgrOraria As Byte,  _
                    ByVal PotenzaSegnaleGSM As Byte,  _
                    ByVal Soglia_Temp_SondaFumi As String,  _
                    ByVal Contatore_PesoImpulso As Byte,  _
                    ByVal Contatore_SogliaAllarme As Integer,  _
                    ByVal Contatore_TempoReset As Integer,  _
                    ByVal Contatore_Totale As Long,  _
                    ByVal Contatore_Parziale As Long) As TabStatoCaldaiaRow
            Dim rowTabStatoCaldaiaRow As TabStatoCaldaiaRow = CType(Me.NewRow,TabStatoCaldaiaRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, IndSlave1, IndSlave2, DataOra, Stato, InDigitali, In_NTC, In_PT1, In_PT2, In_PT3, In_010V, OutDigit, RichiesteAttive, Temperatura_PF1, Temperatura_PF2, Temperatura_010V, Temperatura_Sanit, Temperatura_Mix, Potenza_Cascata, ProgrammaOrario, NumeroStart, OreFunz, ForzatureAttive, TipoFunzionamento, TempSetManuale, Soglia_Alm_NTC_min, Soglia_Alm_NTC_max, Soglia_Alm_PT1_min, Soglia_Alm_PT1_max, Soglia_Alm_PT2_min, Soglia_Alm_PT2_max, Soglia_Alm_PT3_min, Soglia_Alm_PT3_max, Soglia_Alm_010V_min, Soglia_Alm_010V_max, Alm_SMS, Registrazione, Int_Registrazioni, NomeIn0_10V, Temperatura_ProgOr, Temperatura_Climatico, Temperatura_Esterna, Stadio_Modulazione, P_0_10V, ContatoreTempoAttivazioneR1, ContatoreTempoAttivazioneR2, TipoBruciatore, FlagVari, UnitaMisura, DescrizioneInNTC, DescrizioneInPT2, DescrizioneInPT3, DescrizioneIn010V, DescrizioneOutR1, DescrizioneOutR2, Mix_SetPoint, Mix_TempAttuale, Mix_Apertura, Alm_FlagVari_PT1, Alm_InDgt_PT1, Alm_Ritardo_PT1, Alm_FlagVari_PT2, Alm_InDgt_PT2, Alm_Ritardo_PT2, Alm_FlagVari_PT3, Alm_InDgt_PT3, Alm_Ritardo_PT3, Alm_FlagVari_NTC, Alm_InDgt_NTC, Alm_Ritardo_NTC, Alm_FlagVari_0_10V, Alm_InDgt_0_10V, Alm_Ritardo_0_10V, Allarmi, TipoLettura, ImpostazProgrOraria, PotenzaSegnaleGSM, Soglia_Temp_SondaFumi, Contatore_PesoImpulso, Contatore_SogliaAllarme, Contatore_TempoReset, Contatore_Totale, Contatore_Parziale}
            rowTabStatoCaldaiaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabStatoCaldaiaRow)
            Return rowTabStatoCaldaiaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIndSlave2IndSlave1DataOra( _
                    ByVal IndSlave2 As Short,  _
                    ByVal IndSlave1 As Short,  _
                    ByVal DataOra As Date) As TabStatoCaldaiaRow
            Return CType(Me.Rows.Find(New Object() {IndSlave2, IndSlave1, DataOra}),TabStatoCaldaiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabStatoCaldaiaDataTable = CType(MyBase.Clone,TabStatoCaldaiaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabStatoCaldaiaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnIndSlave1 = MyBase.Columns("IndSlave1")
            Me.columnIndSlave2 = MyBase.Columns("IndSlave2")
            Me.columnDataOra = MyBase.Columns("DataOra")
            Me.columnStato = MyBase.Columns("Stato")
            Me.columnInDigitali = MyBase.Columns("InDigitali")
            Me.columnIn_NTC = MyBase.Columns("In_NTC")
            Me.columnIn_PT1 = MyBase.Columns("In_PT1")
            Me.columnIn_PT2 = MyBase.Columns("In_PT2")
            Me.columnIn_PT3 = MyBase.Columns("In_PT3")
            Me.columnIn_010V = MyBase.Columns("In_010V")
            Me.columnOutDigit = MyBase.Columns("OutDigit")
            Me.columnRichiesteAttive = MyBase.Columns("RichiesteAttive")
            Me.columnTemperatura_PF1 = MyBase.Columns("Temperatura_PF1")
            Me.columnTemperatura_PF2 = MyBase.Columns("Temperatura_PF2")
            Me.columnTemperatura_010V = MyBase.Columns("Temperatura_010V")
            Me.columnTemperatura_Sanit = MyBase.Columns("Temperatura_Sanit")
            Me.columnTemperatura_Mix = MyBase.Columns("Temperatura_Mix")
            Me.columnPotenza_Cascata = MyBase.Columns("Potenza_Cascata")
            Me.columnProgrammaOrario = MyBase.Columns("ProgrammaOrario")
            Me.columnNumeroStart = MyBase.Columns("NumeroStart")
            Me.columnOreFunz = MyBase.Columns("OreFunz")
            Me.columnForzatureAttive = MyBase.Columns("ForzatureAttive")
            Me.columnTipoFunzionamento = MyBase.Columns("TipoFunzionamento")
            Me.columnTempSetManuale = MyBase.Columns("TempSetManuale")
            Me.columnSoglia_Alm_NTC_min = MyBase.Columns("Soglia_Alm_NTC_min")
            Me.columnSoglia_Alm_NTC_max = MyBase.Columns("Soglia_Alm_NTC_max")
            Me.columnSoglia_Alm_PT1_min = MyBase.Columns("Soglia_Alm_PT1_min")
            Me.columnSoglia_Alm_PT1_max = MyBase.Columns("Soglia_Alm_PT1_max")
            Me.columnSoglia_Alm_PT2_min = MyBase.Columns("Soglia_Alm_PT2_min")
            Me.columnSoglia_Alm_PT2_max = MyBase.Columns("Soglia_Alm_PT2_max")
            Me.columnSoglia_Alm_PT3_min = MyBase.Columns("Soglia_Alm_PT3_min")
            Me.columnSoglia_Alm_PT3_max = MyBase.Columns("Soglia_Alm_PT3_max")
            Me.columnSoglia_Alm_010V_min = MyBase.Columns("Soglia_Alm_010V_min")
            Me.columnSoglia_Alm_010V_max = MyBase.Columns("Soglia_Alm_010V_max")
            Me.columnAlm_SMS = MyBase.Columns("Alm_SMS")
            Me.columnRegistrazione = MyBase.Columns("Registrazione")
            Me.columnInt_Registrazioni = MyBase.Columns("Int_Registrazioni")
            Me.columnNomeIn0_10V = MyBase.Columns("NomeIn0_10V")
            Me.columnTemperatura_ProgOr = MyBase.Columns("Temperatura_ProgOr")
            Me.columnTemperatura_Climatico = MyBase.Columns("Temperatura_Climatico")
            Me.columnTemperatura_Esterna = MyBase.Columns("Temperatura_Esterna")
            Me.columnStadio_Modulazione = MyBase.Columns("Stadio_Modulazione")
            Me.columnP_0_10V = MyBase.Columns("P_0_10V")
            Me.columnContatoreTempoAttivazioneR1 = MyBase.Columns("ContatoreTempoAttivazioneR1")
            Me.columnContatoreTempoAttivazioneR2 = MyBase.Columns("ContatoreTempoAttivazioneR2")
            Me.columnTipoBruciatore = MyBase.Columns("TipoBruciatore")
            Me.columnFlagVari = MyBase.Columns("FlagVari")
            Me.columnUnitaMisura = MyBase.Columns("UnitaMisura")
            Me.columnDescrizioneInNTC = MyBase.Columns("DescrizioneInNTC")
            Me.columnDescrizioneInPT2 = MyBase.Columns("DescrizioneInPT2")
            Me.columnDescrizioneInPT3 = MyBase.Columns("DescrizioneInPT3")
            Me.columnDescrizioneIn010V = MyBase.Columns("DescrizioneIn010V")
            Me.columnDescrizioneOutR1 = MyBase.Columns("DescrizioneOutR1")
            Me.columnDescrizioneOutR2 = MyBase.Columns("DescrizioneOutR2")
            Me.columnMix_SetPoint = MyBase.Columns("Mix_SetPoint")
            Me.columnMix_TempAttuale = MyBase.Columns("Mix_TempAttuale")
            Me.columnMix_Apertura = MyBase.Columns("Mix_Apertura")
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
            Me.columnAllarmi = MyBase.Columns("Allarmi")
            Me.columnTipoLettura = MyBase.Columns("TipoLettura")
            Me.columnImpostazProgrOraria = MyBase.Columns("ImpostazProgrOraria")
            Me.columnPotenzaSegnaleGSM = MyBase.Columns("PotenzaSegnaleGSM")
            Me.columnSoglia_Temp_SondaFumi = MyBase.Columns("Soglia_Temp_SondaFumi")
            Me.columnContatore_PesoImpulso = MyBase.Columns("Contatore_PesoImpulso")
            Me.columnContatore_SogliaAllarme = MyBase.Columns("Contatore_SogliaAllarme")
            Me.columnContatore_TempoReset = MyBase.Columns("Contatore_TempoReset")
            Me.columnContatore_Totale = MyBase.Columns("Contatore_Totale")
            Me.columnContatore_Parziale = MyBase.Columns("Contatore_Parziale")
        End Sub
        
    End Class
    
End Class
