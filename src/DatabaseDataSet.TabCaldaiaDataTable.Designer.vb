Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabConsumiSlaveDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabConsumiSlaveRow)
        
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
            attribute2.FixedValue = "TabConsumiSlaveDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TabCaldaiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabCaldaiaRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnIndSlave1 As Global.System.Data.DataColumn
        
        Private columnIndSlave2 As Global.System.Data.DataColumn
        
        Private columnMatricola As Global.System.Data.DataColumn
        
        Private columnContatoreConfig As Global.System.Data.DataColumn
        
        Private columnRevFW As Global.System.Data.DataColumn
        
        Private columnLocazione As Global.System.Data.DataColumn
        
        Private columnLingua As Global.System.Data.DataColumn
        
        Private columnModCaldaia As Global.System.Data.DataColumn
        
        Private columnSondaExt As Global.System.Data.DataColumn
        
        Private columnCaricoBase As Global.System.Data.DataColumn
        
        Private columnRitardoCaldSucc As Global.System.Data.DataColumn
        
        Private columnDifferenzCaldColl As Global.System.Data.DataColumn
        
        Private columnTempoInvCascata As Global.System.Data.DataColumn
        
        Private columnTipoBruciatore As Global.System.Data.DataColumn
        
        Private columnTempoMinON As Global.System.Data.DataColumn
        
        Private columnCampoModulazSup As Global.System.Data.DataColumn
        
        Private columnCampoModulazInf As Global.System.Data.DataColumn
        
        Private columnIsteresiModulazSup As Global.System.Data.DataColumn
        
        Private columnIsteresiModulazInf As Global.System.Data.DataColumn
        
        Private columnTempoStabilizzazione As Global.System.Data.DataColumn
        
        Private columnPeriodoCampionamento As Global.System.Data.DataColumn
        
        Private columnPidProp As Global.System.Data.DataColumn
        
        Private columnPidInt As Global.System.Data.DataColumn
        
        Private columnPidDer As Global.System.Data.DataColumn
        
        Private columnCorsaMinMax As Global.System.Data.DataColumn
        
        Private columnImpulsoMinModulaz As Global.System.Data.DataColumn
        
        Private columnDifferenzialeAccensione As Global.System.Data.DataColumn
        
        Private columnPuntoFisso1 As Global.System.Data.DataColumn
        
        Private columnTemperaturaPuntoFisso1 As Global.System.Data.DataColumn
        
        Private columnProgOrarioPuntoFisso1 As Global.System.Data.DataColumn
        
        Private columnPuntoFisso2 As Global.System.Data.DataColumn
        
        Private columnTemperaturaPuntoFisso2 As Global.System.Data.DataColumn
        
        Private columnProgOrarioPuntoFisso2 As Global.System.Data.DataColumn
        
        Private columnFunzProgramma As Global.System.Data.DataColumn
        
        Private columnFunzProgTempComfort As Global.System.Data.DataColumn
        
        Private columnFunzProgTempRidotta As Global.System.Data.DataColumn
        
        Private columnFunzClimatico As Global.System.Data.DataColumn
        
        Private columnCurvaClimatica As Global.System.Data.DataColumn
        
        Private columnProgOrarioClimatico As Global.System.Data.DataColumn
        
        Private columnFunz0_10V As Global.System.Data.DataColumn
        
        Private columnTemperatura10V As Global.System.Data.DataColumn
        
        Private columnProgOrario0_10V As Global.System.Data.DataColumn
        
        Private columnConsenso0_10V As Global.System.Data.DataColumn
        
        Private columnNomeInput0_10V As Global.System.Data.DataColumn
        
        Private columnUnitaMisura As Global.System.Data.DataColumn
        
        Private columnValore0V As Global.System.Data.DataColumn
        
        Private columnValore10V As Global.System.Data.DataColumn
        
        Private columnTemperaturaMaxSetPoint As Global.System.Data.DataColumn
        
        Private columnTemperaturaMinSetPoint As Global.System.Data.DataColumn
        
        Private columnTemperaturaMaxCaldaia As Global.System.Data.DataColumn
        
        Private columnTemperaturaAntigelo As Global.System.Data.DataColumn
        
        Private columnTemperaturaMinPompa As Global.System.Data.DataColumn
        
        Private columnPostCircolazione As Global.System.Data.DataColumn
        
        Private columnTemperaturaAmbComfort As Global.System.Data.DataColumn
        
        Private columnTemperaturaAmbRidotta As Global.System.Data.DataColumn
        
        Private columnRichiestaSanitario As Global.System.Data.DataColumn
        
        Private columnSensoreBollitore As Global.System.Data.DataColumn
        
        Private columnSetPointBollitore As Global.System.Data.DataColumn
        
        Private columnTemperaturaMandSanit As Global.System.Data.DataColumn
        
        Private columnProgOrarioBollitore As Global.System.Data.DataColumn
        
        Private columnPrecedenzaSanitario As Global.System.Data.DataColumn
        
        Private columnSmaltimentoInerziaBollitore As Global.System.Data.DataColumn
        
        Private columnAntilegionellaGiorno As Global.System.Data.DataColumn
        
        Private columnAntilegionellaTemperatura As Global.System.Data.DataColumn
        
        Private columnAntilegionellaOra As Global.System.Data.DataColumn
        
        Private columnAntilegionellaDurata As Global.System.Data.DataColumn
        
        Private columnConfigOutR1 As Global.System.Data.DataColumn
        
        Private columnConfigImpiantoR1 As Global.System.Data.DataColumn
        
        Private columnAntibloccaggioPompaR1 As Global.System.Data.DataColumn
        
        Private columnConfigOutR2 As Global.System.Data.DataColumn
        
        Private columnConfigImpiantoR2 As Global.System.Data.DataColumn
        
        Private columnAntibloccaggioPompaR2 As Global.System.Data.DataColumn
        
        Private columnDifferenzialePompaSolare As Global.System.Data.DataColumn
        
        Private columnLimiteScaricoPuffer As Global.System.Data.DataColumn
        
        Private columnLimiteScaricoPannelloSolare As Global.System.Data.DataColumn
        
        Private columnValvolaMixTipo As Global.System.Data.DataColumn
        
        Private columnValvolaMixFunz As Global.System.Data.DataColumn
        
        Private columnValvolaMixTempComfort As Global.System.Data.DataColumn
        
        Private columnValvolaMixTempRidotto As Global.System.Data.DataColumn
        
        Private columnValvolaMixCurva As Global.System.Data.DataColumn
        
        Private columnValvolaMixProgOrario As Global.System.Data.DataColumn
        
        Private columnValvolaMixTempSetPointMax As Global.System.Data.DataColumn
        
        Private columnValvolaMixTempSetPointMin As Global.System.Data.DataColumn
        
        Private columnValvolaMixIngrSonda As Global.System.Data.DataColumn
        
        Private columnValvolaMixPeriodoCampionam As Global.System.Data.DataColumn
        
        Private columnValvolaMixPIDProp As Global.System.Data.DataColumn
        
        Private columnValvolaMixPIDInt As Global.System.Data.DataColumn
        
        Private columnValvolaMixPIDDer As Global.System.Data.DataColumn
        
        Private columnValvolaMixTempoAperturaMinMax As Global.System.Data.DataColumn
        
        Private columnValvolaMixTempoImpulsoMin As Global.System.Data.DataColumn
        
        Private columnValvolaMixDifferenzialeCM As Global.System.Data.DataColumn
        
        Private columnImpostazProgrOraria As Global.System.Data.DataColumn
        
        Private columnDataInizioInverno As Global.System.Data.DataColumn
        
        Private columnDataFineInverno As Global.System.Data.DataColumn
        
        Private columnDataInizioEstate As Global.System.Data.DataColumn
        
        Private columnDataFineEstate As Global.System.Data.DataColumn
        
        Private columnRitardoOffSuccessivo As Global.System.Data.DataColumn
        
        Private columnTempoAggiustamentoCollettore As Global.System.Data.DataColumn
        
        Private columnCoeffAggiustamentoCollettore As Global.System.Data.DataColumn
        
        Private columnInizAggiustamentoCollettore As Global.System.Data.DataColumn
        
        Private columnOffsetNTC As Global.System.Data.DataColumn
        
        Private columnOffsetPT1 As Global.System.Data.DataColumn
        
        Private columnOffsetPT2 As Global.System.Data.DataColumn
        
        Private columnOffsetPT3 As Global.System.Data.DataColumn
        
        Private columnTempoIncCaricoBase As Global.System.Data.DataColumn
        
        Private columnTempoDecCaricoBase As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_NTC_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_NTC_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT1_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT1_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT2_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT2_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT3_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT3_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_010V_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_010V_max As Global.System.Data.DataColumn
        
        Private columnAlm_SMS As Global.System.Data.DataColumn
        
        Private columnRegistrazione As Global.System.Data.DataColumn
        
        Private columnInt_Registrazioni As Global.System.Data.DataColumn
        
        Private columnFlagVari As Global.System.Data.DataColumn
        
        Private columnInDigitali As Global.System.Data.DataColumn
        
        Private columnDescrizioneInNTC As Global.System.Data.DataColumn
        
        Private columnDescrizioneInPT2 As Global.System.Data.DataColumn
        
        Private columnDescrizioneInPT3 As Global.System.Data.DataColumn
        
        Private columnDescrizioneIn010V As Global.System.Data.DataColumn
        
        Private columnAlm_FlagVari_PT1 As Global.System.Data.DataColumn
        
        Private columnAlm_InDgt_PT1 As Global.System.Data.DataColumn
        
        Private columnAlm_Ritardo_PT1 As Global.System.Data.DataColumn
        
        Private columnAlm_FlagVari_PT2 As Global.System.Data.DataColumn
        
        Private columnAlm_InDgt_PT2 As Global.System.Data.DataColumn
        
        Private columnAlm_Ritardo_PT2 As Global.System.Data.DataColumn
        
        Private columnAlm_FlagVari_PT3 As Global.System.Data.DataColumn
        
        Private columnAlm_InDgt_PT3 As Global.System.Data.DataColumn
        
        Private columnAlm_Ritardo_PT3 As Global.System.Data.DataColumn
        
        Private columnAlm_FlagVari_NTC As Global.System.Data.DataColumn
        
        Private columnAlm_InDgt_NTC As Global.System.Data.DataColumn
        
        Private columnAlm_Ritardo_NTC As Global.System.Data.DataColumn
        
        Private columnAlm_FlagVari_0_10V As Global.System.Data.DataColumn
        
        Private columnAlm_InDgt_0_10V As Global.System.Data.DataColumn
        
        Private columnAlm_Ritardo_0_10V As Global.System.Data.DataColumn
        
        Private columnSoglia_Temp_SondaFumi As Global.System.Data.DataColumn
        
        Private columnTemperaturaPompaAnticondensa As Global.System.Data.DataColumn
        
        Private columnContatore_PesoImpulso As Global.System.Data.DataColumn
        
        Private columnContatore_SogliaAllarme As Global.System.Data.DataColumn
        
        Private columnContatore_TempoReset As Global.System.Data.DataColumn
        
        Private columnContatoreReintegro As Global.System.Data.DataColumn
        
        Private columnSondaFumi As Global.System.Data.DataColumn
        
        Private columnVminStart_0_10V As Global.System.Data.DataColumn
        
        Private columnTemperaturaSetpoint0V As Global.System.Data.DataColumn
        
        Private columnTemperaturaSetpoint10V As Global.System.Data.DataColumn
        
        Private columnNumeroBoilerStandby As Global.System.Data.DataColumn
        
        Private columnEsclusoCascata As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabCaldaia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDMasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDMaster
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndSlave1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndSlave1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndSlave2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndSlave2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MatricolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatricola
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreConfigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreConfig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RevFWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevFW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinguaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLingua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModCaldaiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModCaldaia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SondaExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSondaExt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaricoBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaricoBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RitardoCaldSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitardoCaldSucc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DifferenzCaldCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDifferenzCaldColl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempoInvCascataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempoInvCascata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoBruciatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoBruciatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempoMinONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempoMinON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CampoModulazSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoModulazSup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CampoModulazInfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampoModulazInf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsteresiModulazSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsteresiModulazSup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsteresiModulazInfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsteresiModulazInf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempoStabilizzazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempoStabilizzazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PeriodoCampionamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodoCampionamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PidPropColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPidProp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PidIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPidInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PidDerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPidDer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CorsaMinMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorsaMinMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpulsoMinModulazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpulsoMinModulaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DifferenzialeAccensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDifferenzialeAccensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuntoFisso1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntoFisso1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaPuntoFisso1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturaPuntoFisso1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProgOrarioPuntoFisso1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgOrarioPuntoFisso1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuntoFisso2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntoFisso2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaPuntoFisso2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturaPuntoFisso2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProgOrarioPuntoFisso2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgOrarioPuntoFisso2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FunzProgrammaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunzProgramma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FunzProgTempComfortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunzProgTempComfort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FunzProgTempRidottaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunzProgTempRidotta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FunzClimaticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunzClimatico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurvaClimaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurvaClimatica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProgOrarioClimaticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgOrarioClimatico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Funz0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunz0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperatura10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProgOrario0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgOrario0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Consenso0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsenso0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeInput0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeInput0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitaMisuraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitaMisura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valore0VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValore0V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valore10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValore10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaMaxSetPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturaMaxSetPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaMinSetPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturaMinSetPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaMaxCaldaiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturaMaxCaldaia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaAntigeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturaAntigelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaMinPompaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturaMinPompa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostCircolazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCircolazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaAmbComfortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturaAmbComfort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaAmbRidottaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturaAmbRidotta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RichiestaSanitarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRichiestaSanitario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SensoreBollitoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSensoreBollitore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetPointBollitoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetPointBollitore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TemperaturaMandSanitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturaMandSanit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProgOrarioBollitoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgOrarioBollitore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecedenzaSanitarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecedenzaSanitario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SmaltimentoInerziaBollitoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmaltimentoInerziaBollitore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AntilegionellaGiornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntilegionellaGiorno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AntilegionellaTemperaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntilegionellaTemperatura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AntilegionellaOraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntilegionellaOra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AntilegionellaDurataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntilegionellaDurata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConfigOutR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigOutR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConfigImpiantoR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigImpiantoR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AntibloccaggioPompaR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntibloccaggioPompaR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConfigOutR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigOutR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConfigImpiantoR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigImpiantoR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AntibloccaggioPompaR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntibloccaggioPompaR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DifferenzialePompaSolareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDifferenzialePompaSolare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LimiteScaricoPufferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimiteScaricoPuffer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LimiteScaricoPannelloSolareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimiteScaricoPannelloSolare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValvolaMixTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixFunzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValvolaMixFunz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixTempComfortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValvolaMixTempComfort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixTempRidottoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValvolaMixTempRidotto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixCurvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValvolaMixCurva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixProgOrarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValvolaMixProgOrario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixTempSetPointMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValvolaMixTempSetPointMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixTempSetPointMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValvolaMixTempSetPointMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValvolaMixIngrSondaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValvolaMixIngrSonda
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TabCaldaiaRowChanging As TabCaldaiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TabCaldaiaRowChanged As TabCaldaiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TabCaldaiaRowDeleting As TabCaldaiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TabCaldaiaRowDeleted As TabCaldaiaRowChangeEventHandler
        
    End Class
    
End Class
