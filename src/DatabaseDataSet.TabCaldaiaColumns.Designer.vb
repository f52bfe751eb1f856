Partial Public Class DatabaseDataSet
    Inherits DataSet
    
    Partial Public Class TabCaldaiaDataTable
        Inherits TypedTableBase(Of TabCaldaiaRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixPeriodoCampionamColumn() As DataColumn
            Get
                Return Me.columnValvolaMixPeriodoCampionam
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixPIDPropColumn() As DataColumn
            Get
                Return Me.columnValvolaMixPIDProp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixPIDIntColumn() As DataColumn
            Get
                Return Me.columnValvolaMixPIDInt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixPIDDerColumn() As DataColumn
            Get
                Return Me.columnValvolaMixPIDDer
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixTempoAperturaMinMaxColumn() As DataColumn
            Get
                Return Me.columnValvolaMixTempoAperturaMinMax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixTempoImpulsoMinColumn() As DataColumn
            Get
                Return Me.columnValvolaMixTempoImpulsoMin
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixDifferenzialeCMColumn() As DataColumn
            Get
                Return Me.columnValvolaMixDifferenzialeCM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpostazProgrOrariaColumn() As DataColumn
            Get
                Return Me.columnImpostazProgrOraria
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataInizioInvernoColumn() As DataColumn
            Get
                Return Me.columnDataInizioInverno
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataFineInvernoColumn() As DataColumn
            Get
                Return Me.columnDataFineInverno
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataInizioEstateColumn() As DataColumn
            Get
                Return Me.columnDataInizioEstate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataFineEstateColumn() As DataColumn
            Get
                Return Me.columnDataFineEstate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RitardoOffSuccessivoColumn() As DataColumn
            Get
                Return Me.columnRitardoOffSuccessivo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempoAggiustamentoCollettoreColumn() As DataColumn
            Get
                Return Me.columnTempoAggiustamentoCollettore
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoeffAggiustamentoCollettoreColumn() As DataColumn
            Get
                Return Me.columnCoeffAggiustamentoCollettore
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InizAggiustamentoCollettoreColumn() As DataColumn
            Get
                Return Me.columnInizAggiustamentoCollettore
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffsetNTCColumn() As DataColumn
            Get
                Return Me.columnOffsetNTC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffsetPT1Column() As DataColumn
            Get
                Return Me.columnOffsetPT1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffsetPT2Column() As DataColumn
            Get
                Return Me.columnOffsetPT2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffsetPT3Column() As DataColumn
            Get
                Return Me.columnOffsetPT3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempoIncCaricoBaseColumn() As DataColumn
            Get
                Return Me.columnTempoIncCaricoBase
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempoDecCaricoBaseColumn() As DataColumn
            Get
                Return Me.columnTempoDecCaricoBase
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_NTC_minColumn() As DataColumn
            Get
                Return Me.columnSoglia_Alm_NTC_min
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_NTC_maxColumn() As DataColumn
            Get
                Return Me.columnSoglia_Alm_NTC_max
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_PT1_minColumn() As DataColumn
            Get
                Return Me.columnSoglia_Alm_PT1_min
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_PT1_maxColumn() As DataColumn
            Get
                Return Me.columnSoglia_Alm_PT1_max
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_PT2_minColumn() As DataColumn
            Get
                Return Me.columnSoglia_Alm_PT2_min
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_PT2_maxColumn() As DataColumn
            Get
                Return Me.columnSoglia_Alm_PT2_max
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_PT3_minColumn() As DataColumn
            Get
                Return Me.columnSoglia_Alm_PT3_min
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_PT3_maxColumn() As DataColumn
            Get
                Return Me.columnSoglia_Alm_PT3_max
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_010V_minColumn() As DataColumn
            Get
                Return Me.columnSoglia_Alm_010V_min
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_010V_maxColumn() As DataColumn
            Get
                Return Me.columnSoglia_Alm_010V_max
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_SMSColumn() As DataColumn
            Get
                Return Me.columnAlm_SMS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegistrazioneColumn() As DataColumn
            Get
                Return Me.columnRegistrazione
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Int_RegistrazioniColumn() As DataColumn
            Get
                Return Me.columnInt_Registrazioni
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlagVariColumn() As DataColumn
            Get
                Return Me.columnFlagVari
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InDigitaliColumn() As DataColumn
            Get
                Return Me.columnInDigitali
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneInNTCColumn() As DataColumn
            Get
                Return Me.columnDescrizioneInNTC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneInPT2Column() As DataColumn
            Get
                Return Me.columnDescrizioneInPT2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneInPT3Column() As DataColumn
            Get
                Return Me.columnDescrizioneInPT3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneIn010VColumn() As DataColumn
            Get
                Return Me.columnDescrizioneIn010V
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_FlagVari_PT1Column() As DataColumn
            Get
                Return Me.columnAlm_FlagVari_PT1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_InDgt_PT1Column() As DataColumn
            Get
                Return Me.columnAlm_InDgt_PT1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_Ritardo_PT1Column() As DataColumn
            Get
                Return Me.columnAlm_Ritardo_PT1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_FlagVari_PT2Column() As DataColumn
            Get
                Return Me.columnAlm_FlagVari_PT2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_InDgt_PT2Column() As DataColumn
            Get
                Return Me.columnAlm_InDgt_PT2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_Ritardo_PT2Column() As DataColumn
            Get
                Return Me.columnAlm_Ritardo_PT2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_FlagVari_PT3Column() As DataColumn
            Get
                Return Me.columnAlm_FlagVari_PT3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_InDgt_PT3Column() As DataColumn
            Get
                Return Me.columnAlm_InDgt_PT3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_Ritardo_PT3Column() As DataColumn
            Get
                Return Me.columnAlm_Ritardo_PT3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_FlagVari_NTCColumn() As DataColumn
            Get
                Return Me.columnAlm_FlagVari_NTC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_InDgt_NTCColumn() As DataColumn
            Get
                Return Me.columnAlm_InDgt_NTC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_Ritardo_NTCColumn() As DataColumn
            Get
                Return Me.columnAlm_Ritardo_NTC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_FlagVari_0_10VColumn() As DataColumn
            Get
                Return Me.columnAlm_FlagVari_0_10V
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_InDgt_0_10VColumn() As DataColumn
            Get
                Return Me.columnAlm_InDgt_0_10V
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alm_Ritardo_0_10VColumn() As DataColumn
            Get
                Return Me.columnAlm_Ritardo_0_10V
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Temp_SondaFumiColumn() As DataColumn
            Get
                Return Me.columnSoglia_Temp_SondaFumi
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaPompaAnticondensaColumn() As DataColumn
            Get
                Return Me.columnTemperaturaPompaAnticondensa
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contatore_PesoImpulsoColumn() As DataColumn
            Get
                Return Me.columnContatore_PesoImpulso
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contatore_SogliaAllarmeColumn() As DataColumn
            Get
                Return Me.columnContatore_SogliaAllarme
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contatore_TempoResetColumn() As DataColumn
            Get
                Return Me.columnContatore_TempoReset
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreReintegroColumn() As DataColumn
            Get
                Return Me.columnContatoreReintegro
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SondaFumiColumn() As DataColumn
            Get
                Return Me.columnSondaFumi
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VminStart_0_10VColumn() As DataColumn
            Get
                Return Me.columnVminStart_0_10V
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaSetpoint0VColumn() As DataColumn
            Get
                Return Me.columnTemperaturaSetpoint0V
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaSetpoint10VColumn() As DataColumn
            Get
                Return Me.columnTemperaturaSetpoint10V
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroBoilerStandbyColumn() As DataColumn
            Get
                Return Me.columnNumeroBoilerStandby
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EsclusoCascataColumn() As DataColumn
            Get
                Return Me.columnEsclusoCascata
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabCaldaiaRow
            Get
                Return CType(Me.Rows(index),TabCaldaiaRow)
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabCaldaiaRow(ByVal row As TabCaldaiaRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabCaldaiaRow( _
                    ByVal IDMaster As String,  _
                    ByVal IndSlave1 As Short,  _
                    ByVal IndSlave2 As Short,  _
                    ByVal Matricola As String,  _
                    ByVal ContatoreConfig As Long,  _
                    ByVal RevFW As String,  _
                    ByVal Locazione As String,  _
                    ByVal Lingua As Byte,  _
                    ByVal ModCaldaia As Byte,  _
                    ByVal SondaExt As Byte,  _
                    ByVal CaricoBase As Byte,  _
                    ByVal RitardoCaldSucc As Integer,  _
                    ByVal DifferenzCaldColl As String,  _
                    ByVal TempoInvCascata As String,  _
                    ByVal TipoBruciatore As Byte,  _
                    ByVal TempoMinON As Byte,  _
                    ByVal CampoModulazSup As Single,  _
                    ByVal CampoModulazInf As Single,  _
                    ByVal IsteresiModulazSup As Single,  _
                    ByVal IsteresiModulazInf As Single,  _
                    ByVal TempoStabilizzazione As Integer,  _
                    ByVal PeriodoCampionamento As Integer,  _
                    ByVal PidProp As Single,  _
                    ByVal PidInt As Single,  _
                    ByVal PidDer As Single,  _
                    ByVal CorsaMinMax As Integer,  _
                    ByVal ImpulsoMinModulaz As Single,  _
                    ByVal DifferenzialeAccensione As Single,  _
                    ByVal PuntoFisso1 As Byte,  _
                    ByVal TemperaturaPuntoFisso1 As Byte,  _
                    ByVal ProgOrarioPuntoFisso1 As Byte,  _
                    ByVal PuntoFisso2 As Byte,  _
                    ByVal TemperaturaPuntoFisso2 As Byte,  _
                    ByVal ProgOrarioPuntoFisso2 As Byte,  _
                    ByVal FunzProgramma As Byte,  _
                    ByVal FunzProgTempComfort As Byte,  _
                    ByVal FunzProgTempRidotta As Byte,  _
                    ByVal FunzClimatico As Byte,  _
                    ByVal CurvaClimatica As String,  _
                    ByVal ProgOrarioClimatico As Byte,  _
                    ByVal Funz0_10V As Byte,  _
                    ByVal Temperatura10V As Byte,  _
                    ByVal ProgOrario0_10V As Byte,  _
                    ByVal Consenso0_10V As Byte,  _
                    ByVal NomeInput0_10V As String,  _
                    ByVal UnitaMisura As String,  _
                    ByVal Valore0V As Single,  _
                    ByVal Valore10V As Single,  _
                    ByVal TemperaturaMaxSetPoint As Byte,  _
                    ByVal TemperaturaMinSetPoint As Byte,  _
                    ByVal TemperaturaMaxCaldaia As Byte,  _
                    ByVal TemperaturaAntigelo As String,  _
                    ByVal TemperaturaMinPompa As Byte,  _
                    ByVal PostCircolazione As Byte,  _
                    ByVal TemperaturaAmbComfort As Byte,  _
                    ByVal TemperaturaAmbRidotta As Byte,  _
                    ByVal RichiestaSanitario As Byte,  _
                    ByVal SensoreBollitore As Byte,  _
                    ByVal SetPointBollitore As Byte,  _
                    ByVal TemperaturaMandSanit As Byte,  _
                    ByVal ProgOrarioBollitore As Byte,  _
                    ByVal PrecedenzaSanitario As Byte,  _
                    ByVal SmaltimentoInerziaBollitore As Byte,  _
                    ByVal AntilegionellaGiorno As Byte,  _
                    ByVal AntilegionellaTemperatura As Byte,  _
                    ByVal AntilegionellaOra As String,  _
                    ByVal AntilegionellaDurata As Single,  _
                    ByVal ConfigOutR1 As Byte,  _
                    ByVal ConfigImpiantoR1 As Byte,  _
                    ByVal AntibloccaggioPompaR1 As Byte,  _
                    ByVal ConfigOutR2 As Byte,  _
                    ByVal ConfigImpiantoR2 As Byte,  _
                    ByVal AntibloccaggioPompaR2 As Byte,  _
                    ByVal DifferenzialePompaSolare As Byte,  _
                    ByVal LimiteScaricoPuffer As Byte,  _
                    ByVal LimiteScaricoPannelloSolare As Byte,  _
                    ByVal ValvolaMixTipo As Byte,  _
                    ByVal ValvolaMixFunz As Byte,  _
                    ByVal ValvolaMixTempComfort As Byte,  _
                    ByVal ValvolaMixTempRidotto As Byte,  _
                    ByVal ValvolaMixCurva As Byte,  _
                    ByVal ValvolaMixProgOrario As Byte,  _
                    ByVal ValvolaMixTempSetPointMax As Byte,  _
                    ByVal ValvolaMixTempSetPointMin As Byte,  _
                    ByVal ValvolaMixIngrSonda As Byte,  _
                    ByVal ValvolaMixPeriodoCampionam As Integer,  _
                    ByVal ValvolaMixPIDProp As Single,  _
                    ByVal ValvolaMixPIDInt As Single,  _
                    ByVal ValvolaMixPIDDer As Single,  _
                    ByVal ValvolaMixTempoAperturaMinMax As Integer,  _
                    ByVal ValvolaMixTempoImpulsoMin As Single,  _
                    ByVal ValvolaMixDifferenzialeCM As String,  _
                    ByVal ImpostazProgrOraria As Byte,  _
                    ByVal DataInizioInverno As String,  _
                    ByVal DataFineInverno As String,  _
                    ByVal DataInizioEstate As String,  _
                    ByVal DataFineEstate As String,  _
                    ByVal RitardoOffSuccessivo As Integer,  _
                    ByVal TempoAggiustamentoCollettore As Byte,  _
                    ByVal CoeffAggiustamentoCollettore As Single,  _
                    ByVal InizAggiustamentoCollettore As Byte,  _
                    ByVal OffsetNTC As Single,  _
                    ByVal OffsetPT1 As Single,  _
                    ByVal OffsetPT2 As Single,  _
                    ByVal OffsetPT3 As Single,  _
                    ByVal TempoIncCaricoBase As Integer,  _
                    ByVal TempoDecCaricoBase As Integer,  _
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
                    ByVal FlagVari As Integer,  _
                    ByVal InDigitali As Byte,  _
                    ByVal DescrizioneInNTC As Integer,  _
                    ByVal DescrizioneInPT2 As Integer,  _
                    ByVal DescrizioneInPT3 As Integer,  _
                    ByVal DescrizioneIn010V As Integer,  _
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
                    ByVal Soglia_Temp_SondaFumi As String,  _
                    ByVal TemperaturaPompaAnticondensa As String,  _
                    ByVal Contatore_PesoImpulso As Byte,  _
                    ByVal Contatore_SogliaAllarme As Integer,  _
                    ByVal Contatore_TempoReset As Integer,  _
                    ByVal ContatoreReintegro As Byte,  _
                    ByVal SondaFumi As Byte,  _
                    ByVal VminStart_0_10V As Single,  _
                    ByVal TemperaturaSetpoint0V As Byte,  _
                    ByVal TemperaturaSetpoint10V As Byte,  _
                    ByVal NumeroBoilerStandby As Byte,  _
                    ByVal EsclusoCascata As Byte) As TabCaldaiaRow
            Dim rowTabCaldaiaRow As TabCaldaiaRow = CType(Me.NewRow,TabCaldaiaRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, IndSlave1, IndSlave2, Matricola, ContatoreConfig, RevFW, Locazione, Lingua, ModCaldaia, SondaExt, CaricoBase, RitardoCaldSucc, DifferenzCaldColl, TempoInvCascata, TipoBruciatore, TempoMinON, CampoModulazSup, CampoModulazInf, IsteresiModulazSup, IsteresiModulazInf, TempoStabilizzazione, PeriodoCampionamento, PidProp, PidInt, PidDer, CorsaMinMax, ImpulsoMinModulaz, DifferenzialeAccensione, PuntoFisso1, TemperaturaPuntoFisso1, ProgOrarioPuntoFisso1, PuntoFisso2, TemperaturaPuntoFisso2, ProgOrarioPuntoFisso2, FunzProgramma, FunzProgTempComfort, FunzProgTempRidotta, FunzClimatico, CurvaClimatica, ProgOrarioClimatico, Funz0_10V, Temperatura10V, ProgOrario0_10V, Consenso0_10V, NomeInput0_10V, UnitaMisura, Valore0V, Valore10V, TemperaturaMaxSetPoint, TemperaturaMinSetPoint, TemperaturaMaxCaldaia, TemperaturaAntigelo, TemperaturaMinPompa, PostCircolazione, TemperaturaAmbComfort, TemperaturaAmbRidotta, RichiestaSanitario, SensoreBollitore, SetPointBollitore, TemperaturaMandSanit, ProgOrarioBollitore, PrecedenzaSanitario, SmaltimentoInerziaBollitore, AntilegionellaGiorno, AntilegionellaTemperatura, AntilegionellaOra, AntilegionellaDurata, ConfigOutR1, ConfigImpiantoR1, AntibloccaggioPompaR1, ConfigOutR2, ConfigImpiantoR2, AntibloccaggioPompaR2, DifferenzialePompaSolare, LimiteScaricoPuffer, LimiteScaricoPannelloSolare, ValvolaMixTipo, ValvolaMixFunz, ValvolaMixTempComfort, ValvolaMixTempRidotto, ValvolaMixCurva, ValvolaMixProgOrario, ValvolaMixTempSetPointMax, ValvolaMixTempSetPointMin, ValvolaMixIngrSonda, ValvolaMixPeriodoCampionam, ValvolaMixPIDProp, ValvolaMixPIDInt, ValvolaMixPIDDer, ValvolaMixTempoAperturaMinMax, ValvolaMixTempoImpulsoMin, ValvolaMixDifferenzialeCM, ImpostazProgrOraria, DataInizioInverno, DataFineInverno, DataInizioEstate, DataFineEstate, RitardoOffSuccessivo, TempoAggiustamentoCollettore, CoeffAggiustamentoCollettore, InizAggiustamentoCollettore, OffsetNTC, OffsetPT1, OffsetPT2, OffsetPT3, TempoIncCaricoBase, TempoDecCaricoBase, Soglia_Alm_NTC_min, Soglia_Alm_NTC_max, Soglia_Alm_PT1_min, Soglia_Alm_PT1_max, Soglia_Alm_PT2_min, Soglia_Alm_PT2_max, Soglia_Alm_PT3_min, Soglia_Alm_PT3_max, Soglia_Alm_010V_min, Soglia_Alm_010V_max, Alm_SMS, Registrazione, Int_Registrazioni, FlagVari, InDigitali, DescrizioneInNTC, DescrizioneInPT2, DescrizioneInPT3, DescrizioneIn010V, Alm_FlagVari_PT1, Alm_InDgt_PT1, Alm_Ritardo_PT1, Alm_FlagVari_PT2, Alm_InDgt_PT2, Alm_Ritardo_PT2, Alm_FlagVari_PT3, Alm_InDgt_PT3, Alm_Ritardo_PT3, Alm_FlagVari_NTC, Alm_InDgt_NTC, Alm_Ritardo_NTC, Alm_FlagVari_0_10V, Alm_InDgt_0_10V, Alm_Ritardo_0_10V, Soglia_Temp_SondaFumi, TemperaturaPompaAnticondensa, Contatore_PesoImpulso, Contatore_SogliaAllarme, Contatore_TempoReset, ContatoreReintegro, SondaFumi, VminStart_0_10V, TemperaturaSetpoint0V, TemperaturaSetpoint10V, NumeroBoilerStandby, EsclusoCascata}
            rowTabCaldaiaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabCaldaiaRow)
            Return rowTabCaldaiaRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIndSlave1IndSlave2(ByVal IndSlave1 As Short, ByVal IndSlave2 As Short) As TabCaldaiaRow
            Return CType(Me.Rows.Find(New Object() {IndSlave1, IndSlave2}),TabCaldaiaRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As TabCaldaiaDataTable = CType(MyBase.Clone,TabCaldaiaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New TabCaldaiaDataTable
        End Function
        
    End Class
    
End Class
