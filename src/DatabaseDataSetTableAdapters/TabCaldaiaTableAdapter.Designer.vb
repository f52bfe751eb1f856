Namespace DatabaseDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TabCaldaiaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TabCaldaia"
            tableMapping.ColumnMappings.Add("IDMaster", "IDMaster")
            tableMapping.ColumnMappings.Add("IndSlave1", "IndSlave1")
            tableMapping.ColumnMappings.Add("IndSlave2", "IndSlave2")
            tableMapping.ColumnMappings.Add("Matricola", "Matricola")
            tableMapping.ColumnMappings.Add("ContatoreConfig", "ContatoreConfig")
            tableMapping.ColumnMappings.Add("RevFW", "RevFW")
            tableMapping.ColumnMappings.Add("Locazione", "Locazione")
            tableMapping.ColumnMappings.Add("Lingua", "Lingua")
            tableMapping.ColumnMappings.Add("ModCaldaia", "ModCaldaia")
            tableMapping.ColumnMappings.Add("SondaExt", "SondaExt")
            tableMapping.ColumnMappings.Add("CaricoBase", "CaricoBase")
            tableMapping.ColumnMappings.Add("RitardoCaldSucc", "RitardoCaldSucc")
            tableMapping.ColumnMappings.Add("DifferenzCaldColl", "DifferenzCaldColl")
            tableMapping.ColumnMappings.Add("TempoInvCascata", "TempoInvCascata")
            tableMapping.ColumnMappings.Add("TipoBruciatore", "TipoBruciatore")
            tableMapping.ColumnMappings.Add("TempoMinON", "TempoMinON")
            tableMapping.ColumnMappings.Add("CampoModulazSup", "CampoModulazSup")
            tableMapping.ColumnMappings.Add("CampoModulazInf", "CampoModulazInf")
            tableMapping.ColumnMappings.Add("IsteresiModulazSup", "IsteresiModulazSup")
            tableMapping.ColumnMappings.Add("IsteresiModulazInf", "IsteresiModulazInf")
            tableMapping.ColumnMappings.Add("TempoStabilizzazione", "TempoStabilizzazione")
            tableMapping.ColumnMappings.Add("PeriodoCampionamento", "PeriodoCampionamento")
            tableMapping.ColumnMappings.Add("PidProp", "PidProp")
            tableMapping.ColumnMappings.Add("PidInt", "PidInt")
            tableMapping.ColumnMappings.Add("PidDer", "PidDer")
            tableMapping.ColumnMappings.Add("CorsaMinMax", "CorsaMinMax")
            tableMapping.ColumnMappings.Add("ImpulsoMinModulaz", "ImpulsoMinModulaz")
            tableMapping.ColumnMappings.Add("DifferenzialeAccensione", "DifferenzialeAccensione")
            tableMapping.ColumnMappings.Add("PuntoFisso1", "PuntoFisso1")
            tableMapping.ColumnMappings.Add("TemperaturaPuntoFisso1", "TemperaturaPuntoFisso1")
            tableMapping.ColumnMappings.Add("ProgOrarioPuntoFisso1", "ProgOrarioPuntoFisso1")
            tableMapping.ColumnMappings.Add("PuntoFisso2", "PuntoFisso2")
            tableMapping.ColumnMappings.Add("TemperaturaPuntoFisso2", "TemperaturaPuntoFisso2")
            tableMapping.ColumnMappings.Add("ProgOrarioPuntoFisso2", "ProgOrarioPuntoFisso2")
            tableMapping.ColumnMappings.Add("FunzProgramma", "FunzProgramma")
            tableMapping.ColumnMappings.Add("FunzProgTempComfort", "FunzProgTempComfort")
            tableMapping.ColumnMappings.Add("FunzProgTempRidotta", "FunzProgTempRidotta")
            tableMapping.ColumnMappings.Add("FunzClimatico", "FunzClimatico")
            tableMapping.ColumnMappings.Add("CurvaClimatica", "CurvaClimatica")
            tableMapping.ColumnMappings.Add("ProgOrarioClimatico", "ProgOrarioClimatico")
            tableMapping.ColumnMappings.Add("Funz0_10V", "Funz0_10V")
            tableMapping.ColumnMappings.Add("Temperatura10V", "Temperatura10V")
            tableMapping.ColumnMappings.Add("ProgOrario0_10V", "ProgOrario0_10V")
            tableMapping.ColumnMappings.Add("Consenso0_10V", "Consenso0_10V")
            tableMapping.ColumnMappings.Add("NomeInput0_10V", "NomeInput0_10V")
            tableMapping.ColumnMappings.Add("UnitaMisura", "UnitaMisura")
            tableMapping.ColumnMappings.Add("Valore0V", "Valore0V")
            tableMapping.ColumnMappings.Add("Valore10V", "Valore10V")
            tableMapping.ColumnMappings.Add("TemperaturaMaxSetPoint", "TemperaturaMaxSetPoint")
            tableMapping.ColumnMappings.Add("TemperaturaMinSetPoint", "TemperaturaMinSetPoint")
            tableMapping.ColumnMappings.Add("TemperaturaMaxCaldaia", "TemperaturaMaxCaldaia")
            tableMapping.ColumnMappings.Add("TemperaturaAntigelo", "TemperaturaAntigelo")
            tableMapping.ColumnMappings.Add("TemperaturaMinPompa", "TemperaturaMinPompa")
            tableMapping.ColumnMappings.Add("PostCircolazione", "PostCircolazione")
            tableMapping.ColumnMappings.Add("TemperaturaAmbComfort", "TemperaturaAmbComfort")
            tableMapping.ColumnMappings.Add("TemperaturaAmbRidotta", "TemperaturaAmbRidotta")
            tableMapping.ColumnMappings.Add("RichiestaSanitario", "RichiestaSanitario")
            tableMapping.ColumnMappings.Add("SensoreBollitore", "SensoreBollitore")
            tableMapping.ColumnMappings.Add("SetPointBollitore", "SetPointBollitore")
            tableMapping.ColumnMappings.Add("TemperaturaMandSanit", "TemperaturaMandSanit")
            tableMapping.ColumnMappings.Add("ProgOrarioBollitore", "ProgOrarioBollitore")
            tableMapping.ColumnMappings.Add("PrecedenzaSanitario", "PrecedenzaSanitario")
            tableMapping.ColumnMappings.Add("SmaltimentoInerziaBollitore", "SmaltimentoInerziaBollitore")
            tableMapping.ColumnMappings.Add("AntilegionellaGiorno", "AntilegionellaGiorno")
            tableMapping.ColumnMappings.Add("AntilegionellaTemperatura", "AntilegionellaTemperatura")
            tableMapping.ColumnMappings.Add("AntilegionellaOra", "AntilegionellaOra")
            tableMapping.ColumnMappings.Add("AntilegionellaDurata", "AntilegionellaDurata")
            tableMapping.ColumnMappings.Add("ConfigOutR1", "ConfigOutR1")
            tableMapping.ColumnMappings.Add("ConfigImpiantoR1", "ConfigImpiantoR1")
            tableMapping.ColumnMappings.Add("AntibloccaggioPompaR1", "AntibloccaggioPompaR1")
            tableMapping.ColumnMappings.Add("ConfigOutR2", "ConfigOutR2")
            tableMapping.ColumnMappings.Add("ConfigImpiantoR2", "ConfigImpiantoR2")
            tableMapping.ColumnMappings.Add("AntibloccaggioPompaR2", "AntibloccaggioPompaR2")
            tableMapping.ColumnMappings.Add("DifferenzialePompaSolare", "DifferenzialePompaSolare")
            tableMapping.ColumnMappings.Add("LimiteScaricoPuffer", "LimiteScaricoPuffer")
            tableMapping.ColumnMappings.Add("LimiteScaricoPannelloSolare", "LimiteScaricoPannelloSolare")
            tableMapping.ColumnMappings.Add("ValvolaMixTipo", "ValvolaMixTipo")
            tableMapping.ColumnMappings.Add("ValvolaMixFunz", "ValvolaMixFunz")
            tableMapping.ColumnMappings.Add("ValvolaMixTempComfort", "ValvolaMixTempComfort")
            tableMapping.ColumnMappings.Add("ValvolaMixTempRidotto", "ValvolaMixTempRidotto")
            tableMapping.ColumnMappings.Add("ValvolaMixCurva", "ValvolaMixCurva")
            tableMapping.ColumnMappings.Add("ValvolaMixProgOrario", "ValvolaMixProgOrario")
            tableMapping.ColumnMappings.Add("ValvolaMixTempSetPointMax", "ValvolaMixTempSetPointMax")
            tableMapping.ColumnMappings.Add("ValvolaMixTempSetPointMin", "ValvolaMixTempSetPointMin")
            tableMapping.ColumnMappings.Add("ValvolaMixIngrSonda", "ValvolaMixIngrSonda")
            tableMapping.ColumnMappings.Add("ValvolaMixPeriodoCampionam", "ValvolaMixPeriodoCampionam")
            tableMapping.ColumnMappings.Add("ValvolaMixPIDProp", "ValvolaMixPIDProp")
            tableMapping.ColumnMappings.Add("ValvolaMixPIDInt", "ValvolaMixPIDInt")
            tableMapping.ColumnMappings.Add("ValvolaMixPIDDer", "ValvolaMixPIDDer")
            tableMapping.ColumnMappings.Add("ValvolaMixTempoAperturaMinMax", "ValvolaMixTempoAperturaMinMax")
            tableMapping.ColumnMappings.Add("ValvolaMixTempoImpulsoMin", "ValvolaMixTempoImpulsoMin")
            tableMapping.ColumnMappings.Add("ValvolaMixDifferenzialeCM", "ValvolaMixDifferenzialeCM")
            tableMapping.ColumnMappings.Add("ImpostazProgrOraria", "ImpostazProgrOraria")
            tableMapping.ColumnMappings.Add("DataInizioInverno", "DataInizioInverno")
            tableMapping.ColumnMappings.Add("DataFineInverno", "DataFineInverno")
            tableMapping.ColumnMappings.Add("DataInizioEstate", "DataInizioEstate")
            tableMapping.ColumnMappings.Add("DataFineEstate", "DataFineEstate")
            tableMapping.ColumnMappings.Add("RitardoOffSuccessivo", "RitardoOffSuccessivo")
            tableMapping.ColumnMappings.Add("TempoAggiustamentoCollettore", "TempoAggiustamentoCollettore")
            tableMapping.ColumnMappings.Add("CoeffAggiustamentoCollettore", "CoeffAggiustamentoCollettore")
            tableMapping.ColumnMappings.Add("InizAggiustamentoCollettore", "InizAggiustamentoCollettore")
            tableMapping.ColumnMappings.Add("OffsetNTC", "OffsetNTC")
            tableMapping.ColumnMappings.Add("OffsetPT1", "OffsetPT1")
            tableMapping.ColumnMappings.Add("OffsetPT2", "OffsetPT2")
            tableMapping.ColumnMappings.Add("OffsetPT3", "OffsetPT3")
            tableMapping.ColumnMappings.Add("TempoIncCaricoBase", "TempoIncCaricoBase")
            tableMapping.ColumnMappings.Add("TempoDecCaricoBase", "TempoDecCaricoBase")
            tableMapping.ColumnMappings.Add("Soglia_Alm_NTC_min", "Soglia_Alm_NTC_min")
            tableMapping.ColumnMappings.Add("Soglia_Alm_NTC_max", "Soglia_Alm_NTC_max")
            tableMapping.ColumnMappings.Add("Soglia_Alm_PT1_min", "Soglia_Alm_PT1_min")
            tableMapping.ColumnMappings.Add("Soglia_Alm_PT1_max", "Soglia_Alm_PT1_max")
            tableMapping.ColumnMappings.Add("Soglia_Alm_PT2_min", "Soglia_Alm_PT2_min")
            tableMapping.ColumnMappings.Add("Soglia_Alm_PT2_max", "Soglia_Alm_PT2_max")
            tableMapping.ColumnMappings.Add("Soglia_Alm_PT3_min", "Soglia_Alm_PT3_min")
            tableMapping.ColumnMappings.Add("Soglia_Alm_PT3_max", "Soglia_Alm_PT3_max")
            tableMapping.ColumnMappings.Add("Soglia_Alm_010V_min", "Soglia_Alm_010V_min")
            tableMapping.ColumnMappings.Add("Soglia_Alm_010V_max", "Soglia_Alm_010V_max")
            tableMapping.ColumnMappings.Add("Alm_SMS", "Alm_SMS")
            tableMapping.ColumnMappings.Add("Registrazione", "Registrazione")
            tableMapping.ColumnMappings.Add("Int_Registrazioni", "Int_Registrazioni")
            tableMapping.ColumnMappings.Add("FlagVari", "FlagVari")
            tableMapping.ColumnMappings.Add("InDigitali", "InDigitali")
            tableMapping.ColumnMappings.Add("DescrizioneInNTC", "DescrizioneInNTC")
            tableMapping.ColumnMappings.Add("DescrizioneInPT2", "DescrizioneInPT2")
            tableMapping.ColumnMappings.Add("DescrizioneInPT3", "DescrizioneInPT3")
            tableMapping.ColumnMappings.Add("DescrizioneIn010V", "DescrizioneIn010V")
            tableMapping.ColumnMappings.Add("Alm_FlagVari_PT1", "Alm_FlagVari_PT1")
            tableMapping.ColumnMappings.Add("Alm_InDgt_PT1", "Alm_InDgt_PT1")
            tableMapping.ColumnMappings.Add("Alm_Ritardo_PT1", "Alm_Ritardo_PT1")
            tableMapping.ColumnMappings.Add("Alm_FlagVari_PT2", "Alm_FlagVari_PT2")
            tableMapping.ColumnMappings.Add("Alm_InDgt_PT2", "Alm_InDgt_PT2")
            tableMapping.ColumnMappings.Add("Alm_Ritardo_PT2", "Alm_Ritardo_PT2")
            tableMapping.ColumnMappings.Add("Alm_FlagVari_PT3", "Alm_FlagVari_PT3")
            tableMapping.ColumnMappings.Add("Alm_InDgt_PT3", "Alm_InDgt_PT3")
            tableMapping.ColumnMappings.Add("Alm_Ritardo_PT3", "Alm_Ritardo_PT3")
            tableMapping.ColumnMappings.Add("Alm_FlagVari_NTC", "Alm_FlagVari_NTC")
            tableMapping.ColumnMappings.Add("Alm_InDgt_NTC", "Alm_InDgt_NTC")
            tableMapping.ColumnMappings.Add("Alm_Ritardo_NTC", "Alm_Ritardo_NTC")
            tableMapping.ColumnMappings.Add("Alm_FlagVari_0_10V", "Alm_FlagVari_0_10V")
            tableMapping.ColumnMappings.Add("Alm_InDgt_0_10V", "Alm_InDgt_0_10V")
            tableMapping.ColumnMappings.Add("Alm_Ritardo_0_10V", "Alm_Ritardo_0_10V")
            tableMapping.ColumnMappings.Add("Soglia_Temp_SondaFumi", "Soglia_Temp_SondaFumi")
            tableMapping.ColumnMappings.Add("TemperaturaPompaAnticondensa", "TemperaturaPompaAnticondensa")
            tableMapping.ColumnMappings.Add("Contatore_PesoImpulso", "Contatore_PesoImpulso")
            tableMapping.ColumnMappings.Add("Contatore_SogliaAllarme", "Contatore_SogliaAllarme")
            tableMapping.ColumnMappings.Add("Contatore_TempoReset", "Contatore_TempoReset")
            tableMapping.ColumnMappings.Add("ContatoreReintegro", "ContatoreReintegro")
            tableMapping.ColumnMappings.Add("SondaFumi", "SondaFumi")
            tableMapping.ColumnMappings.Add("VminStart_0_10V", "VminStart_0_10V")
            tableMapping.ColumnMappings.Add("TemperaturaSetpoint0V", "TemperaturaSetpoint0V")
            tableMapping.ColumnMappings.Add("TemperaturaSetpoint10V", "TemperaturaSetpoint10V")
            tableMapping.ColumnMappings.Add("NumeroBoilerStandby", "NumeroBoilerStandby")
            tableMapping.ColumnMappings.Add("EsclusoCascata", "EsclusoCascata")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TabCaldaia] WHERE (([IndSlave1] = @p1) AND ([IndSlave2] = @p2))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [TabCaldaia] ([IDMaster], [IndSlave1], [IndSlave2], [Matricola], [Co"& _ 
                "ntatoreConfig], [RevFW], [Locazione], [Lingua], [ModCaldaia], [SondaExt], [Caric"& _ 
                "oBase], [RitardoCaldSucc], [DifferenzCaldColl], [TempoInvCascata], [TipoBruciato"& _ 
                "re], [TempoMinON], [CampoModulazSup], [CampoModulazInf], [IsteresiModulazSup], ["& _ 
                "IsteresiModulazInf], [TempoStabilizzazione], [PeriodoCampionamento], [PidProp], "& _ 
                "[PidInt], [PidDer], [CorsaMinMax], [ImpulsoMinModulaz], [DifferenzialeAccensione"& _ 
                "], [PuntoFisso1], [TemperaturaPuntoFisso1], [ProgOrarioPuntoFisso1], [PuntoFisso"& _ 
                "2], [TemperaturaPuntoFisso2], [ProgOrarioPuntoFisso2], [FunzProgramma], [FunzPro"& _ 
                "gTempComfort], [FunzProgTempRidotta], [FunzClimatico], [CurvaClimatica], [ProgOr"& _ 
                "arioClimatico], [Funz0_10V], [Temperatura10V], [ProgOrario0_10V], [Consenso0_10V"& _ 
                "], [NomeInput0_10V], [UnitaMisura], [Valore0V], [Valore10V], [TemperaturaMaxSetP"& _ 
                "oint], [TemperaturaMinSetPoint], [TemperaturaMaxCaldaia], [TemperaturaAntigelo],"& _ 
                " [TemperaturaMinPompa], [PostCircolazione], [TemperaturaAmbComfort], [Temperatur"& _ 
                "aAmbRidotta], [RichiestaSanitario], [SensoreBollitore], [SetPointBollitore], [Te"& _ 
                "mperaturaMandSanit], [ProgOrarioBollitore], [PrecedenzaSanitario], [SmaltimentoI"& _ 
                "nerziaBollitore], [AntilegionellaGiorno], [AntilegionellaTemperatura], [Antilegi"& _ 
                "onellaOra], [AntilegionellaDurata], [ConfigOutR1], [ConfigImpiantoR1], [Antibloc"& _ 
                "caggioPompaR1], [ConfigOutR2], [ConfigImpiantoR2], [AntibloccaggioPompaR2], [Dif"& _ 
                "ferenzialePompaSolare], [LimiteScaricoPuffer], [LimiteScaricoPannelloSolare], [V"& _ 
                "alvolaMixTipo], [ValvolaMixFunz], [ValvolaMixTempComfort], [ValvolaMixTempRidott"& _ 
                "o], [ValvolaMixCurva], [ValvolaMixProgOrario], [ValvolaMixTempSetPointMax], [Val"& _ 
                "volaMixTempSetPointMin], [ValvolaMixIngrSonda], [ValvolaMixPeriodoCampionam], [V"& _ 
                "alvolaMixPIDProp], [ValvolaMixPIDInt], [ValvolaMixPIDDer], [ValvolaMixTempoApert"& _ 
                "uraMinMax], [ValvolaMixTempoImpulsoMin], [ValvolaMixDifferenzialeCM], [ImpostazP"& _ 
                "rogrOraria], [DataInizioInverno], [DataFineInverno], [DataInizioEstate], [DataFi"& _ 
                "neEstate], [RitardoOffSuccessivo], [TempoAggiustamentoCollettore], [CoeffAggiust"& _ 
                "amentoCollettore], [InizAggiustamentoCollettore], [OffsetNTC], [OffsetPT1], [Off"& _ 
                "setPT2], [OffsetPT3], [TempoIncCaricoBase], [TempoDecCaricoBase], [Soglia_Alm_NT"& _ 
                "C_min], [Soglia_Alm_NTC_max], [Soglia_Alm_PT1_min], [Soglia_Alm_PT1_max], [Sogli"& _ 
                "a_Alm_PT2_min], [Soglia_Alm_PT2_max], [Soglia_Alm_PT3_min], [Soglia_Alm_PT3_max]"& _ 
                ", [Soglia_Alm_010V_min], [Soglia_Alm_010V_max], [Alm_SMS], [Registrazione], [Int"& _ 
                "_Registrazioni], [FlagVari], [InDigitali], [DescrizioneInNTC], [DescrizioneInPT2"& _ 
                "], [DescrizioneInPT3], [DescrizioneIn010V], [Alm_FlagVari_PT1], [Alm_InDgt_PT1],"& _ 
                " [Alm_Ritardo_PT1], [Alm_FlagVari_PT2], [Alm_InDgt_PT2], [Alm_Ritardo_PT2], [Alm"& _ 
                "_FlagVari_PT3], [Alm_InDgt_PT3], [Alm_Ritardo_PT3], [Alm_FlagVari_NTC], [Alm_InD"& _ 
                "gt_NTC], [Alm_Ritardo_NTC], [Alm_FlagVari_0_10V], [Alm_InDgt_0_10V], [Alm_Ritard"& _ 
                "o_0_10V], [Soglia_Temp_SondaFumi], [TemperaturaPompaAnticondensa], [Contatore_Pe"& _ 
                "soImpulso], [Contatore_SogliaAllarme], [Contatore_TempoReset], [ContatoreReinteg"& _ 
                "ro], [SondaFumi], [VminStart_0_10V], [TemperaturaSetpoint0V], [TemperaturaSetpoi"& _ 
                "nt10V], [NumeroBoilerStandby], [EsclusoCascata]) VALUES (@p1, @p2, @p3, @p4, @p5"& _ 
                ", @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19"& _ 
                ", @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30, @p31, @p32, "& _ 
                "@p33, @p34, @p35, @p36, @p37, @p38, @p39, @p40, @p41, @p42, @p43, @p44, @p45, @p"& _ 
                "46, @p47, @p48, @p49, @p50, @p51, @p52, @p53, @p54, @p55, @p56, @p57, @p58, @p59"& _ 
                ", @p60, @p61, @p62, @p63, @p64, @p65, @p66, @p67, @p68, @p69, @p70, @p71, @p72, "& _ 
                "@p73, @p74, @p75, @p76, @p77, @p78, @p79, @p80, @p81, @p82, @p83, @p84, @p85, @p"& _ 
                "86, @p87, @p88, @p89, @p90, @p91, @p92, @p93, @p94, @p95, @p96, @p97, @p98, @p99"& _ 
                ", @p100, @p101, @p102, @p103, @p104, @p105, @p106, @p107, @p108, @p109, @p110, @"& _ 
                "p111, @p112, @p113, @p114, @p115, @p116, @p117, @p118, @p119, @p120, @p121, @p12"& _ 
                "2, @p123, @p124, @p125, @p126, @p127, @p128, @p129, @p130, @p131, @p132, @p133, "& _ 
                "@p134, @p135, @p136, @p137, @p138, @p139, @p140, @p141, @p142, @p143, @p144, @p1"& _ 
                "45, @p146, @p147, @p148, @p149, @p150, @p151, @p152, @p153)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IDMaster", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Matricola", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ContatoreConfig", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RevFW", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Locazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Lingua", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ModCaldaia", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SondaExt", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CaricoBase", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RitardoCaldSucc", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DifferenzCaldColl", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TempoInvCascata", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TipoBruciatore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TempoMinON", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CampoModulazSup", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CampoModulazInf", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IsteresiModulazSup", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p20", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IsteresiModulazInf", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p21", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TempoStabilizzazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p22", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PeriodoCampionamento", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p23", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PidProp", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p24", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PidInt", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p25", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PidDer", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p26", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CorsaMinMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p27", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ImpulsoMinModulaz", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p28", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DifferenzialeAccensione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p29", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PuntoFisso1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p30", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaPuntoFisso1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p31", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ProgOrarioPuntoFisso1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p32", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PuntoFisso2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p33", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaPuntoFisso2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p34", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ProgOrarioPuntoFisso2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p35", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FunzProgramma", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p36", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FunzProgTempComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p37", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FunzProgTempRidotta", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p38", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FunzClimatico", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p39", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CurvaClimatica", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p40", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ProgOrarioClimatico", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p41", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Funz0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p42", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Temperatura10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p43", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ProgOrario0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p44", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Consenso0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p45", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NomeInput0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p46", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "UnitaMisura", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p47", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Valore0V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p48", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Valore10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p49", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaMaxSetPoint", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p50", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaMinSetPoint", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p51", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaMaxCaldaia", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p52", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaAntigelo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p53", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaMinPompa", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p54", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PostCircolazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p55", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaAmbComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p56", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaAmbRidotta", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p57", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RichiestaSanitario", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p58", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SensoreBollitore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p59", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SetPointBollitore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p60", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaMandSanit", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p61", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ProgOrarioBollitore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p62", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PrecedenzaSanitario", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p63", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SmaltimentoInerziaBollitore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p64", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AntilegionellaGiorno", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p65", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AntilegionellaTemperatura", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p66", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AntilegionellaOra", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p67", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AntilegionellaDurata", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p68", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ConfigOutR1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p69", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ConfigImpiantoR1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p70", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AntibloccaggioPompaR1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p71", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ConfigOutR2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p72", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ConfigImpiantoR2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p73", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AntibloccaggioPompaR2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p74", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DifferenzialePompaSolare", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p75", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "LimiteScaricoPuffer", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p76", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "LimiteScaricoPannelloSolare", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p77", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTipo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p78", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixFunz", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p79", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTempComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p80", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTempRidotto", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p81", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixCurva", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p82", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixProgOrario", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p83", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTempSetPointMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p84", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTempSetPointMin", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p85", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixIngrSonda", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p86", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixPeriodoCampionam", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p87", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixPIDProp", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p88", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixPIDInt", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p89", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixPIDDer", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p90", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTempoAperturaMinMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p91", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTempoImpulsoMin", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p92", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixDifferenzialeCM", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p93", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ImpostazProgrOraria", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p94", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DataInizioInverno", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p95", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DataFineInverno", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p96", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DataInizioEstate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p97", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DataFineEstate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p98", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RitardoOffSuccessivo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p99", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TempoAggiustamentoCollettore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p100", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CoeffAggiustamentoCollettore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p101", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "InizAggiustamentoCollettore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p102", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OffsetNTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p103", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OffsetPT1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p104", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OffsetPT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p105", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OffsetPT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p106", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TempoIncCaricoBase", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p107", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TempoDecCaricoBase", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p108", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_NTC_min", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p109", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_NTC_max", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p110", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_PT1_min", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p111", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_PT1_max", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p112", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_PT2_min", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p113", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_PT2_max", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p114", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_PT3_min", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p115", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_PT3_max", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p116", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_010V_min", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p117", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_010V_max", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p118", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_SMS", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p119", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Registrazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p120", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Int_Registrazioni", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p121", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FlagVari", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p122", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "InDigitali", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p123", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DescrizioneInNTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p124", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DescrizioneInPT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p125", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DescrizioneInPT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p126", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DescrizioneIn010V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p127", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_FlagVari_PT1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p128", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_InDgt_PT1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p129", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_Ritardo_PT1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p130", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_FlagVari_PT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p131", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_InDgt_PT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p132", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_Ritardo_PT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p133", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_FlagVari_PT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p134", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_InDgt_PT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p135", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_Ritardo_PT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p136", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_FlagVari_NTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p137", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_InDgt_NTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p138", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_Ritardo_NTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p139", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_FlagVari_0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p140", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_InDgt_0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p141", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_Ritardo_0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p142", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Temp_SondaFumi", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p143", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaPompaAnticondensa", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p144", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Contatore_PesoImpulso", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p145", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Contatore_SogliaAllarme", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p146", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Contatore_TempoReset", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p147", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ContatoreReintegro", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p148", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SondaFumi", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p149", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "VminStart_0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p150", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaSetpoint0V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p151", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaSetpoint10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p152", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NumeroBoilerStandby", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p153", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EsclusoCascata", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [TabCaldaia] SET [IDMaster] = @p1, [IndSlave1] = @p2, [IndSlave2] = @p3, "& _ 
                "[Matricola] = @p4, [ContatoreConfig] = @p5, [RevFW] = @p6, [Locazione] = @p7, [L"& _ 
                "ingua] = @p8, [ModCaldaia] = @p9, [SondaExt] = @p10, [CaricoBase] = @p11, [Ritar"& _ 
                "doCaldSucc] = @p12, [DifferenzCaldColl] = @p13, [TempoInvCascata] = @p14, [TipoB"& _ 
                "ruciatore] = @p15, [TempoMinON] = @p16, [CampoModulazSup] = @p17, [CampoModulazI"& _ 
                "nf] = @p18, [IsteresiModulazSup] = @p19, [IsteresiModulazInf] = @p20, [TempoStab"& _ 
                "ilizzazione] = @p21, [PeriodoCampionamento] = @p22, [PidProp] = @p23, [PidInt] ="& _ 
                " @p24, [PidDer] = @p25, [CorsaMinMax] = @p26, [ImpulsoMinModulaz] = @p27, [Diffe"& _ 
                "renzialeAccensione] = @p28, [PuntoFisso1] = @p29, [TemperaturaPuntoFisso1] = @p3"& _ 
                "0, [ProgOrarioPuntoFisso1] = @p31, [PuntoFisso2] = @p32, [TemperaturaPuntoFisso2"& _ 
                "] = @p33, [ProgOrarioPuntoFisso2] = @p34, [FunzProgramma] = @p35, [FunzProgTempC"& _ 
                "omfort] = @p36, [FunzProgTempRidotta] = @p37, [FunzClimatico] = @p38, [CurvaClim"& _ 
                "atica] = @p39, [ProgOrarioClimatico] = @p40, [Funz0_10V] = @p41, [Temperatura10V"& _ 
                "] = @p42, [ProgOrario0_10V] = @p43, [Consenso0_10V] = @p44, [NomeInput0_10V] = @"& _ 
                "p45, [UnitaMisura] = @p46, [Valore0V] = @p47, [Valore10V] = @p48, [TemperaturaMa"& _ 
                "xSetPoint] = @p49, [TemperaturaMinSetPoint] = @p50, [TemperaturaMaxCaldaia] = @p"& _ 
                "51, [TemperaturaAntigelo] = @p52, [TemperaturaMinPompa] = @p53, [PostCircolazion"& _ 
                "e] = @p54, [TemperaturaAmbComfort] = @p55, [TemperaturaAmbRidotta] = @p56, [Rich"& _ 
                "iestaSanitario] = @p57, [SensoreBollitore] = @p58, [SetPointBollitore] = @p59, ["& _ 
                "TemperaturaMandSanit] = @p60, [ProgOrarioBollitore] = @p61, [PrecedenzaSanitario"& _ 
                "] = @p62, [SmaltimentoInerziaBollitore] = @p63, [AntilegionellaGiorno] = @p64, ["& _ 
                "AntilegionellaTemperatura] = @p65, [AntilegionellaOra] = @p66, [AntilegionellaDu"& _ 
                "rata] = @p67, [ConfigOutR1] = @p68, [ConfigImpiantoR1] = @p69, [AntibloccaggioPo"& _ 
                "mpaR1] = @p70, [ConfigOutR2] = @p71, [ConfigImpiantoR2] = @p72, [AntibloccaggioP"& _ 
                "ompaR2] = @p73, [DifferenzialePompaSolare] = @p74, [LimiteScaricoPuffer] = @p75,"& _ 
                " [LimiteScaricoPannelloSolare] = @p76, [ValvolaMixTipo] = @p77, [ValvolaMixFunz]"& _ 
                " = @p78, [ValvolaMixTempComfort] = @p79, [ValvolaMixTempRidotto] = @p80, [Valvol"& _ 
                "aMixCurva] = @p81, [ValvolaMixProgOrario] = @p82, [ValvolaMixTempSetPointMax] = "& _ 
                "@p83, [ValvolaMixTempSetPointMin] = @p84, [ValvolaMixIngrSonda] = @p85, [Valvola"& _ 
                "MixPeriodoCampionam] = @p86, [ValvolaMixPIDProp] = @p87, [ValvolaMixPIDInt] = @p"& _ 
                "88, [ValvolaMixPIDDer] = @p89, [ValvolaMixTempoAperturaMinMax] = @p90, [ValvolaM"& _ 
                "ixTempoImpulsoMin] = @p91, [ValvolaMixDifferenzialeCM] = @p92, [ImpostazProgrOra"& _ 
                "ria] = @p93, [DataInizioInverno] = @p94, [DataFineInverno] = @p95, [DataInizioEs"& _ 
                "tate] = @p96, [DataFineEstate] = @p97, [RitardoOffSuccessivo] = @p98, [TempoAggi"& _ 
                "ustamentoCollettore] = @p99, [CoeffAggiustamentoCollettore] = @p100, [InizAggius"& _ 
                "tamentoCollettore] = @p101, [OffsetNTC] = @p102, [OffsetPT1] = @p103, [OffsetPT2"& _ 
                "] = @p104, [OffsetPT3] = @p105, [TempoIncCaricoBase] = @p106, [TempoDecCaricoBas"& _ 
                "e] = @p107, [Soglia_Alm_NTC_min] = @p108, [Soglia_Alm_NTC_max] = @p109, [Soglia_"& _ 
                "Alm_PT1_min] = @p110, [Soglia_Alm_PT1_max] = @p111, [Soglia_Alm_PT2_min] = @p112"& _ 
                ", [Soglia_Alm_PT2_max] = @p113, [Soglia_Alm_PT3_min] = @p114, [Soglia_Alm_PT3_ma"& _ 
                "x] = @p115, [Soglia_Alm_010V_min] = @p116, [Soglia_Alm_010V_max] = @p117, [Alm_S"& _ 
                "MS] = @p118, [Registrazione] = @p119, [Int_Registrazioni] = @p120, [FlagVari] = "& _ 
                "@p121, [InDigitali] = @p122, [DescrizioneInNTC] = @p123, [DescrizioneInPT2] = @p"& _ 
                "124, [DescrizioneInPT3] = @p125, [DescrizioneIn010V] = @p126, [Alm_FlagVari_PT1]"& _ 
                " = @p127, [Alm_InDgt_PT1] = @p128, [Alm_Ritardo_PT1] = @p129, [Alm_FlagVari_PT2]"& _ 
                " = @p130, [Alm_InDgt_PT2] = @p131, [Alm_Ritardo_PT2] = @p132, [Alm_FlagVari_PT3]"& _ 
                " = @p133, [Alm_InDgt_PT3] = @p134, [Alm_Ritardo_PT3] = @p135, [Alm_FlagVari_NTC]"& _ 
                " = @p136, [Alm_InDgt_NTC] = @p137, [Alm_Ritardo_NTC] = @p138, [Alm_FlagVari_0_10"& _ 
                "V] = @p139, [Alm_InDgt_0_10V] = @p140, [Alm_Ritardo_0_10V] = @p141, [Soglia_Temp"& _ 
                "_SondaFumi] = @p142, [TemperaturaPompaAnticondensa] = @p143, [Contatore_PesoImpu"& _ 
                "lso] = @p144, [Contatore_SogliaAllarme] = @p145, [Contatore_TempoReset] = @p146,"& _ 
                " [ContatoreReintegro] = @p147, [SondaFumi] = @p148, [VminStart_0_10V] = @p149, ["& _ 
                "TemperaturaSetpoint0V] = @p150, [TemperaturaSetpoint10V] = @p151, [NumeroBoilerS"& _ 
                "tandby] = @p152, [EsclusoCascata] = @p153 WHERE (([IndSlave1] = @p154) AND ([Ind"& _ 
                "Slave2] = @p155))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IDMaster", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Matricola", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ContatoreConfig", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RevFW", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Locazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Lingua", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ModCaldaia", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SondaExt", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CaricoBase", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RitardoCaldSucc", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DifferenzCaldColl", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TempoInvCascata", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TipoBruciatore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TempoMinON", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CampoModulazSup", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CampoModulazInf", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IsteresiModulazSup", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p20", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IsteresiModulazInf", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p21", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TempoStabilizzazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p22", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PeriodoCampionamento", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p23", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PidProp", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p24", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PidInt", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p25", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PidDer", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p26", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CorsaMinMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p27", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ImpulsoMinModulaz", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p28", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DifferenzialeAccensione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p29", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PuntoFisso1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p30", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaPuntoFisso1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p31", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ProgOrarioPuntoFisso1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p32", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PuntoFisso2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p33", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaPuntoFisso2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p34", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ProgOrarioPuntoFisso2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p35", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FunzProgramma", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p36", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FunzProgTempComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p37", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FunzProgTempRidotta", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p38", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FunzClimatico", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p39", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CurvaClimatica", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p40", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ProgOrarioClimatico", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p41", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Funz0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p42", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Temperatura10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p43", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ProgOrario0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p44", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Consenso0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p45", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NomeInput0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p46", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "UnitaMisura", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p47", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Valore0V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p48", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Valore10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p49", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaMaxSetPoint", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p50", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaMinSetPoint", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p51", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaMaxCaldaia", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p52", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaAntigelo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p53", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaMinPompa", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p54", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PostCircolazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p55", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaAmbComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p56", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaAmbRidotta", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p57", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RichiestaSanitario", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p58", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SensoreBollitore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p59", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SetPointBollitore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p60", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaMandSanit", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p61", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ProgOrarioBollitore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p62", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PrecedenzaSanitario", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p63", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SmaltimentoInerziaBollitore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p64", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AntilegionellaGiorno", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p65", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AntilegionellaTemperatura", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p66", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AntilegionellaOra", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p67", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AntilegionellaDurata", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p68", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ConfigOutR1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p69", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ConfigImpiantoR1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p70", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AntibloccaggioPompaR1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p71", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ConfigOutR2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p72", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ConfigImpiantoR2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p73", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "AntibloccaggioPompaR2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p74", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DifferenzialePompaSolare", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p75", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "LimiteScaricoPuffer", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p76", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "LimiteScaricoPannelloSolare", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p77", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTipo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p78", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixFunz", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p79", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTempComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p80", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTempRidotto", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p81", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixCurva", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p82", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixProgOrario", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p83", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTempSetPointMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p84", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTempSetPointMin", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p85", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixIngrSonda", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p86", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixPeriodoCampionam", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p87", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixPIDProp", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p88", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixPIDInt", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p89", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixPIDDer", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p90", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTempoAperturaMinMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p91", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixTempoImpulsoMin", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p92", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ValvolaMixDifferenzialeCM", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p93", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ImpostazProgrOraria", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p94", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DataInizioInverno", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p95", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DataFineInverno", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p96", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DataInizioEstate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p97", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DataFineEstate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p98", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RitardoOffSuccessivo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p99", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TempoAggiustamentoCollettore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p100", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CoeffAggiustamentoCollettore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p101", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "InizAggiustamentoCollettore", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p102", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OffsetNTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p103", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OffsetPT1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p104", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OffsetPT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p105", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OffsetPT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p106", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TempoIncCaricoBase", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p107", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TempoDecCaricoBase", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p108", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_NTC_min", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p109", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_NTC_max", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p110", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_PT1_min", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p111", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_PT1_max", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p112", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_PT2_min", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p113", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_PT2_max", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p114", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_PT3_min", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p115", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_PT3_max", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p116", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_010V_min", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p117", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Alm_010V_max", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p118", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_SMS", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p119", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Registrazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p120", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Int_Registrazioni", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p121", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FlagVari", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p122", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "InDigitali", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p123", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DescrizioneInNTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p124", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DescrizioneInPT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p125", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DescrizioneInPT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p126", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DescrizioneIn010V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p127", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_FlagVari_PT1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p128", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_InDgt_PT1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p129", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_Ritardo_PT1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p130", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_FlagVari_PT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p131", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_InDgt_PT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p132", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_Ritardo_PT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p133", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_FlagVari_PT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p134", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_InDgt_PT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p135", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_Ritardo_PT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p136", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_FlagVari_NTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p137", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_InDgt_NTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p138", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_Ritardo_NTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p139", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_FlagVari_0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p140", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_InDgt_0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p141", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alm_Ritardo_0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p142", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soglia_Temp_SondaFumi", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p143", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaPompaAnticondensa", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p144", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Contatore_PesoImpulso", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p145", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Contatore_SogliaAllarme", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p146", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Contatore_TempoReset", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p147", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ContatoreReintegro", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p148", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SondaFumi", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p149", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "VminStart_0_10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p150", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaSetpoint0V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p151", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TemperaturaSetpoint10V", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p152", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NumeroBoilerStandby", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p153", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EsclusoCascata", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p154", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p155", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DatabaseConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(13) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDMaster], [IndSlave1], [IndSlave2], [Matricola], [ContatoreConfig], [Re"& _ 
                "vFW], [Locazione], [Lingua], [ModCaldaia], [SondaExt], [CaricoBase], [RitardoCal"& _ 
                "dSucc], [DifferenzCaldColl], [TempoInvCascata], [TipoBruciatore], [TempoMinON], "& _ 
                "[CampoModulazSup], [CampoModulazInf], [IsteresiModulazSup], [IsteresiModulazInf]"& _ 
                ", [TempoStabilizzazione], [PeriodoCampionamento], [PidProp], [PidInt], [PidDer],"& _ 
                " [CorsaMinMax], [ImpulsoMinModulaz], [DifferenzialeAccensione], [PuntoFisso1], ["& _ 
                "TemperaturaPuntoFisso1], [ProgOrarioPuntoFisso1], [PuntoFisso2], [TemperaturaPun"& _ 
                "toFisso2], [ProgOrarioPuntoFisso2], [FunzProgramma], [FunzProgTempComfort], [Fun"& _ 
                "zProgTempRidotta], [FunzClimatico], [CurvaClimatica], [ProgOrarioClimatico], [Fu"& _ 
                "nz0_10V], [Temperatura10V], [ProgOrario0_10V], [Consenso0_10V], [NomeInput0_10V]"& _ 
                ", [UnitaMisura], [Valore0V], [Valore10V], [TemperaturaMaxSetPoint], [Temperatura"& _ 
                "MinSetPoint], [TemperaturaMaxCaldaia], [TemperaturaAntigelo], [TemperaturaMinPom"& _ 
                "pa], [PostCircolazione], [TemperaturaAmbComfort], [TemperaturaAmbRidotta], [Rich"& _ 
                "iestaSanitario], [SensoreBollitore], [SetPointBollitore], [TemperaturaMandSanit]"& _ 
                ", [ProgOrarioBollitore], [PrecedenzaSanitario], [SmaltimentoInerziaBollitore], ["& _ 
                "AntilegionellaGiorno], [AntilegionellaTemperatura], [AntilegionellaOra], [Antile"& _ 
                "gionellaDurata], [ConfigOutR1], [ConfigImpiantoR1], [AntibloccaggioPompaR1], [Co"& _ 
                "nfigOutR2], [ConfigImpiantoR2], [AntibloccaggioPompaR2], [DifferenzialePompaSola"& _ 
                "re], [LimiteScaricoPuffer], [LimiteScaricoPannelloSolare], [ValvolaMixTipo], [Va"& _ 
                "lvolaMixFunz], [ValvolaMixTempComfort], [ValvolaMixTempRidotto], [ValvolaMixCurv"& _ 
                "a], [ValvolaMixProgOrario], [ValvolaMixTempSetPointMax], [ValvolaMixTempSetPoint"& _ 
                "Min], [ValvolaMixIngrSonda], [ValvolaMixPeriodoCampionam], [ValvolaMixPIDProp], "& _ 
                "[ValvolaMixPIDInt], [ValvolaMixPIDDer], [ValvolaMixTempoAperturaMinMax], [Valvol"& _ 
                "aMixTempoImpulsoMin], [ValvolaMixDifferenzialeCM], [ImpostazProgrOraria], [DataI"& _ 
                "nizioInverno], [DataFineInverno], [DataInizioEstate], [DataFineEstate], [Ritardo"& _ 
                "OffSuccessivo], [TempoAggiustamentoCollettore], [CoeffAggiustamentoCollettore], "& _ 
                "[InizAggiustamentoCollettore], [OffsetNTC], [OffsetPT1], [OffsetPT2], [OffsetPT3"& _ 
                "], [TempoIncCaricoBase], [TempoDecCaricoBase], [Soglia_Alm_NTC_min], [Soglia_Alm"& _ 
                "_NTC_max], [Soglia_Alm_PT1_min], [Soglia_Alm_PT1_max], [Soglia_Alm_PT2_min], [So"& _ 
                "glia_Alm_PT2_max], [Soglia_Alm_PT3_min], [Soglia_Alm_PT3_max], [Soglia_Alm_010V_"& _ 
                "min], [Soglia_Alm_010V_max], [Alm_SMS], [Registrazione], [Int_Registrazioni], [F"& _ 
                "lagVari], [InDigitali], [DescrizioneInNTC], [DescrizioneInPT2], [DescrizioneInPT"& _ 
                "3], [DescrizioneIn010V], [Alm_FlagVari_PT1], [Alm_InDgt_PT1], [Alm_Ritardo_PT1],"& _ 
                " [Alm_FlagVari_PT2], [Alm_InDgt_PT2], [Alm_Ritardo_PT2], [Alm_FlagVari_PT3], [Al"& _ 
                "m_InDgt_PT3], [Alm_Ritardo_PT3], [Alm_FlagVari_NTC], [Alm_InDgt_NTC], [Alm_Ritar"& _ 
                "do_NTC], [Alm_FlagVari_0_10V], [Alm_InDgt_0_10V], [Alm_Ritardo_0_10V], [Soglia_T"& _ 
                "emp_SondaFumi], [TemperaturaPompaAnticondensa], [Contatore_PesoImpulso], [Contat"& _ 
                "ore_SogliaAllarme], [Contatore_TempoReset], [ContatoreReintegro], [SondaFumi], ["& _ 
                "VminStart_0_10V], [TemperaturaSetpoint0V], [TemperaturaSetpoint10V], [NumeroBoil"& _ 
                "erStandby], [EsclusoCascata] FROM [TabCaldaia]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT [IDMaster], [IndSlave1], [IndSlave2], [Matricola], [ContatoreConfig], [Re"& _ 
                "vFW], [Locazione], [Lingua], [ModCaldaia], [SondaExt], [CaricoBase], [RitardoCal"& _ 
                "dSucc], [DifferenzCaldColl], [TempoInvCascata], [TipoBruciatore], [TempoMinON], "& _ 
                "[CampoModulazSup], [CampoModulazInf], [IsteresiModulazSup], [IsteresiModulazInf]"& _ 
                ", [TempoStabilizzazione], [PeriodoCampionamento], [PidProp], [PidInt], [PidDer],"& _ 
                " [CorsaMinMax], [ImpulsoMinModulaz], [DifferenzialeAccensione], [PuntoFisso1], ["& _ 
                "TemperaturaPuntoFisso1], [ProgOrarioPuntoFisso1], [PuntoFisso2], [TemperaturaPun"& _ 
                "toFisso2], [ProgOrarioPuntoFisso2], [FunzProgramma], [FunzProgTempComfort], [Fun"& _ 
                "zProgTempRidotta], [FunzClimatico], [CurvaClimatica], [ProgOrarioClimatico], [Fu"& _ 
                "nz0_10V], [Temperatura10V], [ProgOrario0_10V], [Consenso0_10V], [NomeInput0_10V]"& _ 
                ", [UnitaMisura], [Valore0V], [Valore10V], [TemperaturaMaxSetPoint], [Temperatura"& _ 
                "MinSetPoint], [TemperaturaMaxCaldaia], [TemperaturaAntigelo], [TemperaturaMinPom"& _ 
                "pa], [PostCircolazione], [TemperaturaAmbComfort], [TemperaturaAmbRidotta], [Rich"& _ 
                "iestaSanitario], [SensoreBollitore], [SetPointBollitore], [TemperaturaMandSanit]"& _ 
                ", [ProgOrarioBollitore], [PrecedenzaSanitario], [SmaltimentoInerziaBollitore], ["& _ 
                "AntilegionellaGiorno], [AntilegionellaTemperatura], [AntilegionellaOra], [Antile"& _ 
                "gionellaDurata], [ConfigOutR1], [ConfigImpiantoR1], [AntibloccaggioPompaR1], [Co"& _ 
                "nfigOutR2], [ConfigImpiantoR2], [AntibloccaggioPompaR2], [DifferenzialePompaSola"& _ 
                "re], [LimiteScaricoPuffer], [LimiteScaricoPannelloSolare], [ValvolaMixTipo], [Va"& _ 
                "lvolaMixFunz], [ValvolaMixTempComfort], [ValvolaMixTempRidotto], [ValvolaMixCurv"& _ 
                "a], [ValvolaMixProgOrario], [ValvolaMixTempSetPointMax], [ValvolaMixTempSetPoint"& _ 
                "Min], [ValvolaMixIngrSonda], [ValvolaMixPeriodoCampionam], [ValvolaMixPIDProp], "& _ 
                "[ValvolaMixPIDInt], [ValvolaMixPIDDer], [ValvolaMixTempoAperturaMinMax], [Valvol"& _ 
                "aMixTempoImpulsoMin], [ValvolaMixDifferenzialeCM], [ImpostazProgrOraria], [DataI"& _ 
                "nizioInverno], [DataFineInverno], [DataInizioEstate], [DataFineEstate], [Ritardo"& _ 
                "OffSuccessivo], [TempoAggiustamentoCollettore], [CoeffAggiustamentoCollettore], "& _ 
                "[InizAggiustamentoCollettore], [OffsetNTC], [OffsetPT1], [OffsetPT2], [OffsetPT3"& _ 
                "], [TempoIncCaricoBase], [TempoDecCaricoBase], [Soglia_Alm_NTC_min], [Soglia_Alm"& _ 
                "_NTC_max], [Soglia_Alm_PT1_min], [Soglia_Alm_PT1_max], [Soglia_Alm_PT2_min], [So"& _ 
                "glia_Alm_PT2_max], [Soglia_Alm_PT3_min], [Soglia_Alm_PT3_max], [Soglia_Alm_010V_"& _ 
                "min], [Soglia_Alm_010V_max], [Alm_SMS], [Registrazione], [Int_Registrazioni], [F"& _ 
                "lagVari], [InDigitali], [DescrizioneInNTC], [DescrizioneInPT2], [DescrizioneInPT"& _ 
                "3], [DescrizioneIn010V], [Alm_FlagVari_PT1], [Alm_InDgt_PT1], [Alm_Ritardo_PT1],"& _ 
                " [Alm_FlagVari_PT2], [Alm_InDgt_PT2], [Alm_Ritardo_PT2], [Alm_FlagVari_PT3], [Al"& _ 
                "m_InDgt_PT3], [Alm_Ritardo_PT3], [Alm_FlagVari_NTC], [Alm_InDgt_NTC], [Alm_Ritar"& _ 
                "do_NTC], [Alm_FlagVari_0_10V], [Alm_InDgt_0_10V], [Alm_Ritardo_0_10V], [Soglia_T"& _ 
                "emp_SondaFumi], [TemperaturaPompaAnticondensa], [Contatore_PesoImpulso], [Contat"& _ 
                "ore_SogliaAllarme], [Contatore_TempoReset], [ContatoreReintegro], [SondaFumi], ["& _ 
                "VminStart_0_10V], [TemperaturaSetpoint0V], [TemperaturaSetpoint10V], [NumeroBoil"& _ 
                "erStandby], [EsclusoCascata] FROM [TabCaldaia] ORDER BY [IndSlave1], [IndSlave2]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT [IDMaster], [IndSlave1], [IndSlave2], [Matricola], [ContatoreConfig], [Re"& _ 
                "vFW], [Locazione], [Lingua], [ModCaldaia], [SondaExt], [CaricoBase], [RitardoCal"& _ 
                "dSucc], [DifferenzCaldColl], [TempoInvCascata], [TipoBruciatore], [TempoMinON], "& _ 
                "[CampoModulazSup], [CampoModulazInf], [IsteresiModulazSup], [IsteresiModulazInf]"& _ 
                ", [TempoStabilizzazione], [PeriodoCampionamento], [PidProp], [PidInt], [PidDer],"& _ 
                " [CorsaMinMax], [ImpulsoMinModulaz], [DifferenzialeAccensione], [PuntoFisso1], ["& _ 
                "TemperaturaPuntoFisso1], [ProgOrarioPuntoFisso1], [PuntoFisso2], [TemperaturaPun"& _ 
                "toFisso2], [ProgOrarioPuntoFisso2], [FunzProgramma], [FunzProgTempComfort], [Fun"& _ 
                "zProgTempRidotta], [FunzClimatico], [CurvaClimatica], [ProgOrarioClimatico], [Fu"& _ 
                "nz0_10V], [Temperatura10V], [ProgOrario0_10V], [Consenso0_10V], [NomeInput0_10V]"& _ 
                ", [UnitaMisura], [Valore0V], [Valore10V], [TemperaturaMaxSetPoint], [Temperatura"& _ 
                "MinSetPoint], [TemperaturaMaxCaldaia], [TemperaturaAntigelo], [TemperaturaMinPom"& _ 
                "pa], [PostCircolazione], [TemperaturaAmbComfort], [TemperaturaAmbRidotta], [Rich"& _ 
                "iestaSanitario], [SensoreBollitore], [SetPointBollitore], [TemperaturaMandSanit]"& _ 
                ", [ProgOrarioBollitore], [PrecedenzaSanitario], [SmaltimentoInerziaBollitore], ["& _ 
                "AntilegionellaGiorno], [AntilegionellaTemperatura], [AntilegionellaOra], [Antile"& _ 
                "gionellaDurata], [ConfigOutR1], [ConfigImpiantoR1], [AntibloccaggioPompaR1], [Co"& _ 
                "nfigOutR2], [ConfigImpiantoR2], [AntibloccaggioPompaR2], [DifferenzialePompaSola"& _ 
                "re], [LimiteScaricoPuffer], [LimiteScaricoPannelloSolare], [ValvolaMixTipo], [Va"& _ 
                "lvolaMixFunz], [ValvolaMixTempComfort], [ValvolaMixTempRidotto], [ValvolaMixCurv"& _ 
                "a], [ValvolaMixProgOrario], [ValvolaMixTempSetPointMax], [ValvolaMixTempSetPoint"& _ 
                "Min], [ValvolaMixIngrSonda], [ValvolaMixPeriodoCampionam], [ValvolaMixPIDProp], "& _ 
                "[ValvolaMixPIDInt], [ValvolaMixPIDDer], [ValvolaMixTempoAperturaMinMax], [Valvol"& _ 
                "aMixTempoImpulsoMin], [ValvolaMixDifferenzialeCM], [ImpostazProgrOraria], [DataI"& _ 
                "nizioInverno], [DataFineInverno], [DataInizioEstate], [DataFineEstate], [Ritardo"& _ 
                "OffSuccessivo], [TempoAggiustamentoCollettore], [CoeffAggiustamentoCollettore], "& _ 
                "[InizAggiustamentoCollettore], [OffsetNTC], [OffsetPT1], [OffsetPT2], [OffsetPT3"& _ 
                "], [TempoIncCaricoBase], [TempoDecCaricoBase], [Soglia_Alm_NTC_min], [Soglia_Alm"& _ 
                "_NTC_max], [Soglia_Alm_PT1_min], [Soglia_Alm_PT1_max], [Soglia_Alm_PT2_min], [So"& _ 
                "glia_Alm_PT2_max], [Soglia_Alm_PT3_min], [Soglia_Alm_PT3_max], [Soglia_Alm_010V_"& _ 
                "min], [Soglia_Alm_010V_max], [Alm_SMS], [Registrazione], [Int_Registrazioni], [F"& _ 
                "lagVari], [InDigitali], [DescrizioneInNTC], [DescrizioneInPT2], [DescrizioneInPT"& _ 
                "3], [DescrizioneIn010V], [Alm_FlagVari_PT1], [Alm_InDgt_PT1], [Alm_Ritardo_PT1],"& _ 
                " [Alm_FlagVari_PT2], [Alm_InDgt_PT2], [Alm_Ritardo_PT2], [Alm_FlagVari_PT3], [Al"& _ 
                "m_InDgt_PT3], [Alm_Ritardo_PT3], [Alm_FlagVari_NTC], [Alm_InDgt_NTC], [Alm_Ritar"& _ 
                "do_NTC], [Alm_FlagVari_0_10V], [Alm_InDgt_0_10V], [Alm_Ritardo_0_10V], [Soglia_T"& _ 
                "emp_SondaFumi], [TemperaturaPompaAnticondensa], [Contatore_PesoImpulso], [Contat"& _ 
                "ore_SogliaAllarme], [Contatore_TempoReset], [ContatoreReintegro], [SondaFumi], ["& _ 
                "VminStart_0_10V], [TemperaturaSetpoint0V], [TemperaturaSetpoint10V], [NumeroBoil"& _ 
                "erStandby], [EsclusoCascata] FROM [TabCaldaia] WHERE ([IndSlave2] = 0) ORDER BY "& _ 
                "[IndSlave1]"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT [IDMaster], [IndSlave1], [IndSlave2], [Matricola], [ContatoreConfig], [Re"& _ 
                "vFW], [Locazione], [Lingua], [ModCaldaia], [SondaExt], [CaricoBase], [RitardoCal"& _ 
                "dSucc], [DifferenzCaldColl], [TempoInvCascata], [TipoBruciatore], [TempoMinON], "& _ 
                "[CampoModulazSup], [CampoModulazInf], [IsteresiModulazSup], [IsteresiModulazInf]"& _ 
                ", [TempoStabilizzazione], [PeriodoCampionamento], [PidProp], [PidInt], [PidDer],"& _ 
                " [CorsaMinMax], [ImpulsoMinModulaz], [DifferenzialeAccensione], [PuntoFisso1], ["& _ 
                "TemperaturaPuntoFisso1], [ProgOrarioPuntoFisso1], [PuntoFisso2], [TemperaturaPun"& _ 
                "toFisso2], [ProgOrarioPuntoFisso2], [FunzProgramma], [FunzProgTempComfort], [Fun"& _ 
                "zProgTempRidotta], [FunzClimatico], [CurvaClimatica], [ProgOrarioClimatico], [Fu"& _ 
                "nz0_10V], [Temperatura10V], [ProgOrario0_10V], [Consenso0_10V], [NomeInput0_10V]"& _ 
                ", [UnitaMisura], [Valore0V], [Valore10V], [TemperaturaMaxSetPoint], [Temperatura"& _ 
                "MinSetPoint], [TemperaturaMaxCaldaia], [TemperaturaAntigelo], [TemperaturaMinPom"& _ 
                "pa], [PostCircolazione], [TemperaturaAmbComfort], [TemperaturaAmbRidotta], [Rich"& _ 
                "iestaSanitario], [SensoreBollitore], [SetPointBollitore], [TemperaturaMandSanit]"& _ 
                ", [ProgOrarioBollitore], [PrecedenzaSanitario], [SmaltimentoInerziaBollitore], ["& _ 
                "AntilegionellaGiorno], [AntilegionellaTemperatura], [AntilegionellaOra], [Antile"& _ 
                "gionellaDurata], [ConfigOutR1], [ConfigImpiantoR1], [AntibloccaggioPompaR1], [Co"& _ 
                "nfigOutR2], [ConfigImpiantoR2], [AntibloccaggioPompaR2], [DifferenzialePompaSola"& _ 
                "re], [LimiteScaricoPuffer], [LimiteScaricoPannelloSolare], [ValvolaMixTipo], [Va"& _ 
                "lvolaMixFunz], [ValvolaMixTempComfort], [ValvolaMixTempRidotto], [ValvolaMixCurv"& _ 
                "a], [ValvolaMixProgOrario], [ValvolaMixTempSetPointMax], [ValvolaMixTempSetPoint"& _ 
                "Min], [ValvolaMixIngrSonda], [ValvolaMixPeriodoCampionam], [ValvolaMixPIDProp], "& _ 
                "[ValvolaMixPIDInt], [ValvolaMixPIDDer], [ValvolaMixTempoAperturaMinMax], [Valvol"& _ 
                "aMixTempoImpulsoMin], [ValvolaMixDifferenzialeCM], [ImpostazProgrOraria], [DataI"& _ 
                "nizioInverno], [DataFineInverno], [DataInizioEstate], [DataFineEstate], [Ritardo"& _ 
                "OffSuccessivo], [TempoAggiustamentoCollettore], [CoeffAggiustamentoCollettore], "& _ 
                "[InizAggiustamentoCollettore], [OffsetNTC], [OffsetPT1], [OffsetPT2], [OffsetPT3"& _ 
                "], [TempoIncCaricoBase], [TempoDecCaricoBase], [Soglia_Alm_NTC_min], [Soglia_Alm"& _ 
                "_NTC_max], [Soglia_Alm_PT1_min], [Soglia_Alm_PT1_max], [Soglia_Alm_PT2_min], [So"& _ 
                "glia_Alm_PT2_max], [Soglia_Alm_PT3_min], [Soglia_Alm_PT3_max], [Soglia_Alm_010V_"& _ 
                "min], [Soglia_Alm_010V_max], [Alm_SMS], [Registrazione], [Int_Registrazioni], [F"& _ 
                "lagVari], [InDigitali], [DescrizioneInNTC], [DescrizioneInPT2], [DescrizioneInPT"& _ 
                "3], [DescrizioneIn010V], [Alm_FlagVari_PT1], [Alm_InDgt_PT1], [Alm_Ritardo_PT1],"& _ 
                " [Alm_FlagVari_PT2], [Alm_InDgt_PT2], [Alm_Ritardo_PT2], [Alm_FlagVari_PT3], [Al"& _ 
                "m_InDgt_PT3], [Alm_Ritardo_PT3], [Alm_FlagVari_NTC], [Alm_InDgt_NTC], [Alm_Ritar"& _ 
                "do_NTC], [Alm_FlagVari_0_10V], [Alm_InDgt_0_10V], [Alm_Ritardo_0_10V], [Soglia_T"& _ 
                "emp_SondaFumi], [TemperaturaPompaAnticondensa], [Contatore_PesoImpulso], [Contat"& _ 
                "ore_SogliaAllarme], [Contatore_TempoReset], [ContatoreReintegro], [SondaFumi], ["& _ 
                "VminStart_0_10V], [TemperaturaSetpoint0V], [TemperaturaSetpoint10V], [NumeroBoil"& _ 
                "erStandby], [EsclusoCascata] FROM [TabCaldaia] WHERE ([IndSlave1] = @p1) ORDER B"& _ 
                "Y [IndSlave2]"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT [IDMaster], [IndSlave1], [IndSlave2], [Matricola], [ContatoreConfig], [Re"& _ 
                "vFW], [Locazione], [Lingua], [ModCaldaia], [SondaExt], [CaricoBase], [RitardoCal"& _ 
                "dSucc], [DifferenzCaldColl], [TempoInvCascata], [TipoBruciatore], [TempoMinON], "& _ 
                "[CampoModulazSup], [CampoModulazInf], [IsteresiModulazSup], [IsteresiModulazInf]"& _ 
                ", [TempoStabilizzazione], [PeriodoCampionamento], [PidProp], [PidInt], [PidDer],"& _ 
                " [CorsaMinMax], [ImpulsoMinModulaz], [DifferenzialeAccensione], [PuntoFisso1], ["& _ 
                "TemperaturaPuntoFisso1], [ProgOrarioPuntoFisso1], [PuntoFisso2], [TemperaturaPun"& _ 
                "toFisso2], [ProgOrarioPuntoFisso2], [FunzProgramma], [FunzProgTempComfort], [Fun"& _ 
                "zProgTempRidotta], [FunzClimatico], [CurvaClimatica], [ProgOrarioClimatico], [Fu"& _ 
                "nz0_10V], [Temperatura10V], [ProgOrario0_10V], [Consenso0_10V], [NomeInput0_10V]"& _ 
                ", [UnitaMisura], [Valore0V], [Valore10V], [TemperaturaMaxSetPoint], [Temperatura"& _ 
                "MinSetPoint], [TemperaturaMaxCaldaia], [TemperaturaAntigelo], [TemperaturaMinPom"& _ 
                "pa], [PostCircolazione], [TemperaturaAmbComfort], [TemperaturaAmbRidotta], [Rich"& _ 
                "iestaSanitario], [SensoreBollitore], [SetPointBollitore], [TemperaturaMandSanit]"& _ 
                ", [ProgOrarioBollitore], [PrecedenzaSanitario], [SmaltimentoInerziaBollitore], ["& _ 
                "AntilegionellaGiorno], [AntilegionellaTemperatura], [AntilegionellaOra], [Antile"& _ 
                "gionellaDurata], [ConfigOutR1], [ConfigImpiantoR1], [AntibloccaggioPompaR1], [Co"& _ 
                "nfigOutR2], [ConfigImpiantoR2], [AntibloccaggioPompaR2], [DifferenzialePompaSola"& _ 
                "re], [LimiteScaricoPuffer], [LimiteScaricoPannelloSolare], [ValvolaMixTipo], [Va"& _ 
                "lvolaMixFunz], [ValvolaMixTempComfort], [ValvolaMixTempRidotto], [ValvolaMixCurv"& _ 
                "a], [ValvolaMixProgOrario], [ValvolaMixTempSetPointMax], [ValvolaMixTempSetPoint"& _ 
                "Min], [ValvolaMixIngrSonda], [ValvolaMixPeriodoCampionam], [ValvolaMixPIDProp], "& _ 
                "[ValvolaMixPIDInt], [ValvolaMixPIDDer], [ValvolaMixTempoAperturaMinMax], [Valvol"& _ 
                "aMixTempoImpulsoMin], [ValvolaMixDifferenzialeCM], [ImpostazProgrOraria], [DataI"& _ 
                "nizioInverno], [DataFineInverno], [DataInizioEstate], [DataFineEstate], [Ritardo"& _ 
                "OffSuccessivo], [TempoAggiustamentoCollettore], [CoeffAggiustamentoCollettore], "& _ 
                "[InizAggiustamentoCollettore], [OffsetNTC], [OffsetPT1], [OffsetPT2], [OffsetPT3"& _ 
                "], [TempoIncCaricoBase], [TempoDecCaricoBase], [Soglia_Alm_NTC_min], [Soglia_Alm"& _ 
                "_NTC_max], [Soglia_Alm_PT1_min], [Soglia_Alm_PT1_max], [Soglia_Alm_PT2_min], [So"& _ 
                "glia_Alm_PT2_max], [Soglia_Alm_PT3_min], [Soglia_Alm_PT3_max], [Soglia_Alm_010V_"& _ 
                "min], [Soglia_Alm_010V_max], [Alm_SMS], [Registrazione], [Int_Registrazioni], [F"& _ 
                "lagVari], [InDigitali], [DescrizioneInNTC], [DescrizioneInPT2], [DescrizioneInPT"& _ 
                "3], [DescrizioneIn010V], [Alm_FlagVari_PT1], [Alm_InDgt_PT1], [Alm_Ritardo_PT1],"& _ 
                " [Alm_FlagVari_PT2], [Alm_InDgt_PT2], [Alm_Ritardo_PT2], [Alm_FlagVari_PT3], [Al"& _ 
                "m_InDgt_PT3], [Alm_Ritardo_PT3], [Alm_FlagVari_NTC], [Alm_InDgt_NTC], [Alm_Ritar"& _ 
                "do_NTC], [Alm_FlagVari_0_10V], [Alm_InDgt_0_10V], [Alm_Ritardo_0_10V], [Soglia_T"& _ 
                "emp_SondaFumi], [TemperaturaPompaAnticondensa], [Contatore_PesoImpulso], [Contat"& _ 
                "ore_SogliaAllarme], [Contatore_TempoReset], [ContatoreReintegro], [SondaFumi], ["& _ 
                "VminStart_0_10V], [TemperaturaSetpoint0V], [TemperaturaSetpoint10V], [NumeroBoil"& _ 
                "erStandby], [EsclusoCascata] FROM [TabCaldaia] WHERE ([IndSlave1] = @p1) AND ([I"& _ 
                "ndSlave2] = @p2)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(5) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "DELETE FROM [TabCaldaia]"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "DELETE FROM [TabCaldaia] WHERE ([IndSlave1] = @p1)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._commandCollection(7) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "UPDATE [TabCaldaia] SET [RevFW] = @p1, [Locazione] = @p2 WHERE ([IndSlave1] = @p"& _ 
                "3) AND ([IndSlave2] = @p4)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RevFW", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Locazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(8) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "UPDATE [TabCaldaia] SET [IDMaster] = @p1"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IDMaster", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(9) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "UPDATE [TabCaldaia] SET [Locazione] = @p1 WHERE ([IndSlave1] = @p2) AND ([IndSla"& _ 
                "ve2] = @p3)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Locazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(10) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "UPDATE [TabCaldaia] SET [Matricola] = @p1 WHERE ([IndSlave1] = @p2) AND ([IndSla"& _ 
                "ve2] = @p3)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Matricola", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(11) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT [ContatoreConfig] FROM [TabCaldaia] WHERE ([IndSlave1] = @p1) AND ([IndSl"& _ 
                "ave2] = @p2)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(12) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT COUNT(*) FROM [TabCaldaia] WHERE ([IndSlave2] <> 0)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "UPDATE [TabCaldaia] SET [ContatoreConfig] = @p1 WHERE ([IndSlave1] = @p2) AND (["& _ 
                "IndSlave2] = @p3)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ContatoreConfig", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DatabaseDataSet.TabCaldaiaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DatabaseDataSet.TabCaldaiaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DatabaseDataSet.TabCaldaiaDataTable = New DatabaseDataSet.TabCaldaiaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillOrd(ByVal dataTable As DatabaseDataSet.TabCaldaiaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillOrdLiv1(ByVal dataTable As DatabaseDataSet.TabCaldaiaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillOrdLiv2(ByVal dataTable As DatabaseDataSet.TabCaldaiaDataTable, ByVal p1 As Short) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1,Short)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function GetDataSlave(ByVal dataTable As DatabaseDataSet.TabCaldaiaDataTable, ByVal p1 As Short, ByVal p2 As Short) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1,Short)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2,Short)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DatabaseDataSet.TabCaldaiaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DatabaseDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "TabCaldaia")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal p1 As Short, ByVal p2 As Short) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(p1,Short)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(p2,Short)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal p1 As String, ByVal p2 As Short, ByVal p3 As Short, ByVal p4 As String, ByVal p5 As Global.System.Nullable(Of Long), ByVal p6 As String, ByVal p7 As String, ByVal p8 As Global.System.Nullable(Of Byte), ByVal p9 As Global.System.Nullable(Of Byte), ByVal p10 As Global.System.Nullable(Of Byte), ByVal p11 As Global.System.Nullable(Of Byte), ByVal p12 As Global.System.Nullable(Of Integer), ByVal p13 As String, ByVal p14 As String, ByVal p15 As Global.System.Nullable(Of Byte), ByVal p16 As Global.System.Nullable(Of Byte), ByVal p17 As Global.System.Nullable(Of Single), ByVal p18 As Global.System.Nullable(Of Single), ByVal p19 As Global.System.Nullable(Of Single), ByVal p20 As Global.System.Nullable(Of Single), ByVal p21 As Global.System.Nullable(Of Integer), ByVal p22 As Global.System.Nullable(Of Integer), ByVal p23 As Global.System.Nullable(Of Single), ByVal p24 As Global.System.Nullable(Of Single), ByVal p25 As Global.System.Nullable(Of Single), ByVal p26 As Global.System.Nullable(Of Integer), ByVal p27 As Global.System.Nullable(Of Single), ByVal p28 As Global.System.Nullable(Of Single), ByVal p29 As Global.System.Nullable(Of Byte), ByVal p30 As Global.System.Nullable(Of Byte), ByVal p31 As Global.System.Nullable(Of Byte), ByVal p32 As Global.System.Nullable(Of Byte), ByVal p33 As Global.System.Nullable(Of Byte), ByVal p34 As Global.System.Nullable(Of Byte), ByVal p35 As Global.System.Nullable(Of Byte), ByVal p36 As Global.System.Nullable(Of Byte), ByVal p37 As Global.System.Nullable(Of Byte), ByVal p38 As Global.System.Nullable(Of Byte), ByVal p39 As String, ByVal p40 As Global.System.Nullable(Of Byte), ByVal p41 As Global.System.Nullable(Of Byte), ByVal p42 As Global.System.Nullable(Of Byte), ByVal p43 As Global.System.Nullable(Of Byte), ByVal p44 As Global.System.Nullable(Of Byte), ByVal p45 As String, ByVal p46 As String, ByVal p47 As Global.System.Nullable(Of Single), ByVal p48 As Global.System.Nullable(Of Single), ByVal p49 As Global.System.Nullable(Of Byte), ByVal p50 As Global.System.Nullable(Of Byte), ByVal p51 As Global.System.Nullable(Of Byte), ByVal p52 As String, ByVal p53 As Global.System.Nullable(Of Byte), ByVal p54 As Global.System.Nullable(Of Byte), ByVal p55 As Global.System.Nullable(Of Byte), ByVal p56 As Global.System.Nullable(Of Byte), ByVal p57 As Global.System.Nullable(Of Byte), ByVal p58 As Global.System.Nullable(Of Byte), ByVal p59 As Global.System.Nullable(Of Byte), ByVal p60 As Global.System.Nullable(Of Byte), ByVal p61 As Global.System.Nullable(Of Byte), ByVal p62 As Global.System.Nullable(Of Byte), ByVal p63 As Global.System.Nullable(Of Byte), ByVal p64 As Global.System.Nullable(Of Byte), ByVal p65 As Global.System.Nullable(Of Byte), ByVal p66 As String, ByVal p67 As Global.System.Nullable(Of Single), ByVal p68 As Global.System.Nullable(Of Byte), ByVal p69 As Global.System.Nullable(Of Byte), ByVal p70 As Global.System.Nullable(Of Byte), ByVal p71 As Global.System.Nullable(Of Byte), ByVal p72 As Global.System.Nullable(Of Byte), ByVal p73 As Global.System.Nullable(Of Byte), ByVal p74 As Global.System.Nullable(Of Byte), ByVal p75 As Global.System.Nullable(Of Byte), ByVal p76 As Global.System.Nullable(Of Byte), ByVal p77 As Global.System.Nullable(Of Byte), ByVal p78 As Global.System.Nullable(Of Byte), ByVal p79 As Global.System.Nullable(Of Byte), ByVal p80 As Global.System.Nullable(Of Byte), ByVal p81 As Global.System.Nullable(Of Byte), ByVal p82 As Global.System.Nullable(Of Byte), ByVal p83 As Global.System.Nullable(Of Byte), ByVal p84 As Global.System.Nullable(Of Byte), ByVal p85 As Global.System.Nullable(Of Byte), ByVal p86 As Global.System.Nullable(Of Integer), ByVal p87 As Global.System.Nullable(Of Single), ByVal p88 As Global.System.Nullable(Of Single), ByVal p89 As Global.System.Nullable(Of Single), ByVal p90 As Global.System.Nullable(Of Integer), ByVal p91 As Global.System.Nullable(Of Single), ByVal p92 As String, ByVal p93 As Global.System.Nullable(Of Byte), ByVal p94 As String, ByVal p95 As String, ByVal p96 As String, ByVal p97 As String, ByVal p98 As Global.System.Nullable(Of Integer), ByVal p99 As Global.System.Nullable(Of Byte), ByVal p100 As Global.System.Nullable(Of Single), ByVal p101 As Global.System.Nullable(Of Byte), ByVal p102 As Global.System.Nullable(Of Single), ByVal p103 As Global.System.Nullable(Of Single), ByVal p104 As Global.System.Nullable(Of Single), ByVal p105 As Global.System.Nullable(Of Single), ByVal p106 As Global.System.Nullable(Of Integer), ByVal p107 As Global.System.Nullable(Of Integer), ByVal p108 As String, ByVal p109 As String, ByVal p110 As String, ByVal p111 As String, ByVal p112 As String, ByVal p113 As String, ByVal p114 As String, ByVal p115 As String, ByVal p116 As String, ByVal p117 As String, ByVal p118 As Global.System.Nullable(Of Integer), ByVal p119 As Global.System.Nullable(Of Byte), ByVal p120 As Global.System.Nullable(Of Integer), ByVal p121 As Global.System.Nullable(Of Integer), ByVal p122 As Global.System.Nullable(Of Byte), ByVal p123 As Global.System.Nullable(Of Integer), ByVal p124 As Global.System.Nullable(Of Integer), ByVal p125 As Global.System.Nullable(Of Integer), ByVal p126 As Global.System.Nullable(Of Integer), ByVal p127 As Global.System.Nullable(Of Byte), ByVal p128 As Global.System.Nullable(Of Byte), ByVal p129 As Global.System.Nullable(Of Byte), ByVal p130 As Global.System.Nullable(Of Byte), ByVal p131 As Global.System.Nullable(Of Byte), ByVal p132 As Global.System.Nullable(Of Byte), ByVal p133 As Global.System.Nullable(Of Byte), ByVal p134 As Global.System.Nullable(Of Byte), ByVal p135 As Global.System.Nullable(Of Byte), ByVal p136 As Global.System.Nullable(Of Byte), ByVal p137 As Global.System.Nullable(Of Byte), ByVal p138 As Global.System.Nullable(Of Byte), ByVal p139 As Global.System.Nullable(Of Byte), ByVal p140 As Global.System.Nullable(Of Byte), ByVal p141 As Global.System.Nullable(Of Byte), ByVal p142 As String, ByVal p143 As String, ByVal p144 As Global.System.Nullable(Of Byte), ByVal p145 As Global.System.Nullable(Of Integer), ByVal p146 As Global.System.Nullable(Of Integer), ByVal p147 As Global.System.Nullable(Of Byte), ByVal p148 As Global.System.Nullable(Of Byte), ByVal p149 As Global.System.Nullable(Of Single), ByVal p150 As Global.System.Nullable(Of Byte), ByVal p151 As Global.System.Nullable(Of Byte), ByVal p152 As Global.System.Nullable(Of Byte), ByVal p153 As Global.System.Nullable(Of Byte)) As Integer
            If (p1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2,Short)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(p3,Short)
            If (p4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(p4,String)
            End If
            If (p5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(p5.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (p6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(p6,String)
            End If
            If (p7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(p7,String)
            End If
            If (p8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(p8.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (p9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(p9.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (p10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(p10.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (p11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(p11.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (p12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(p12.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (p13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(p13,String)
            End If
            If (p14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(p14,String)
            End If
            If (p15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(p15.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (p16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(p16.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (p17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(p17.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (p18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(p18.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (p19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(p19.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (p20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(p20.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (p21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(p21.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (p22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(p22.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (p23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(p23.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (p24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(p24.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (p25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(p25.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (p26.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(p26.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (p27.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(p27.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (p28.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(p28.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (p29.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(p29.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (p30.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(p30.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (p31.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(p31.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (p32.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(p32.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (p33.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(p33.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (p34.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(p34.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (p35.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(p35.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (p36.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(p36.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (p37.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(p37.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (p38.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(p38.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (p39 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(p39,String)
            End If
            If (p40.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(p40.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (p41.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(p41.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (p42.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(p42.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (p43.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(p43.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (p44.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(p44.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (p45 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(p45,String)
            End If
            If (p46 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(p46,String)
            End If
            If (p47.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(p47.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (p48.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(p48.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (p49.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(p49.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (p50.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(p50.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (p51.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(p51.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (p52 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(p52,String)
            End If
            If (p53.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(p53.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (p54.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(p54.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (p55.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(p55.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (p56.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(p56.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (p57.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(p57.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (p58.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(p58.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (p59.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(p59.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (p60.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(p60.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (p61.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(p61.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (p62.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(p62.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (p63.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(p63.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (p64.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(p64.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (p65.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(p65.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (p66 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(p66,String)
            End If
            If (p67.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(p67.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (p68.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(p68.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (p69.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(p69.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (p70.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(p70.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (p71.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(p71.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (p72.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(p72.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (p73.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(p73.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (p74.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(p74.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (p75.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(p75.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (p76.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(p76.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (p77.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(p77.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (p78.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(p78.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (p79.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(p79.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (p80.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(p80.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (p81.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(p81.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (p82.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(p82.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (p83.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(p83.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (p84.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(p84.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (p85.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(p85.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (p86.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(p86.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (p87.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(p87.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (p88.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(p88.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (p89.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(p89.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (p90.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(p90.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (p91.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(p91.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (p92 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(p92,String)
            End If
            If (p93.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(p93.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (p94 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(p94,String)
            End If
            If (p95 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(p95,String)
            End If
            If (p96 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(p96,String)
            End If
            If (p97 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(p97,String)
            End If
            If (p98.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(p98.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (p99.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(p99.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (p100.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(p100.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (p101.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(p101.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (p102.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(p102.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (p103.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(p103.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (p104.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(p104.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (p105.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(p105.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (p106.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(p106.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (p107.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(p107.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (p108 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(p108,String)
            End If
            If (p109 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(p109,String)
            End If
            If (p110 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(p110,String)
            End If
            If (p111 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(p111,String)
            End If
            If (p112 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(p112,String)
            End If
            If (p113 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(p113,String)
            End If
            If (p114 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(p114,String)
            End If
            If (p115 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(p115,String)
            End If
            If (p116 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(p116,String)
            End If
            If (p117 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(p117,String)
            End If
            If (p118.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(p118.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (p119.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(p119.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (p120.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(p120.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (p121.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(p121.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (p122.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(p122.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (p123.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(p123.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (p124.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(p124.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (p125.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(p125.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (p126.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(p126.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (p127.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(p127.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (p128.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(p128.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (p129.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(p129.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (p130.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(p130.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (p131.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(p131.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (p132.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(p132.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (p133.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(p133.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (p134.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(p134.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (p135.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(p135.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (p136.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(p136.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (p137.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(p137.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (p138.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(p138.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (p139.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(p139.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (p140.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(p140.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (p141.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(p141.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (p142 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(141).Value = CType(p142,String)
            End If
            If (p143 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(142).Value = CType(p143,String)
            End If
            If (p144.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(143).Value = CType(p144.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (p145.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(p145.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (p146.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(p146.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (p147.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(p147.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (p148.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(147).Value = CType(p148.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (p149.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(148).Value = CType(p149.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (p150.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(149).Value = CType(p150.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (p151.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(150).Value = CType(p151.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (p152.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(151).Value = CType(p152.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (p153.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(152).Value = CType(p153.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal p1 As String, ByVal p2 As Short, ByVal p3 As Short, ByVal p4 As String, ByVal p5 As Global.System.Nullable(Of Long), ByVal p6 As String, ByVal p7 As String, ByVal p8 As Global.System.Nullable(Of Byte), ByVal p9 As Global.System.Nullable(Of Byte), ByVal p10 As Global.System.Nullable(Of Byte), ByVal p11 As Global.System.Nullable(Of Byte), ByVal p12 As Global.System.Nullable(Of Integer), ByVal p13 As String, ByVal p14 As String, ByVal p15 As Global.System.Nullable(Of Byte), ByVal p16 As Global.System.Nullable(Of Byte), ByVal p17 As Global.System.Nullable(Of Single), ByVal p18 As Global.System.Nullable(Of Single), ByVal p19 As Global.System.Nullable(Of Single), ByVal p20 As Global.System.Nullable(Of Single), ByVal p21 As Global.System.Nullable(Of Integer), ByVal p22 As Global.System.Nullable(Of Integer), ByVal p23 As Global.System.Nullable(Of Single), ByVal p24 As Global.System.Nullable(Of Single), ByVal p25 As Global.System.Nullable(Of Single), ByVal p26 As Global.System.Nullable(Of Integer), ByVal p27 As Global.System.Nullable(Of Single), ByVal p28 As Global.System.Nullable(Of Single), ByVal p29 As Global.System.Nullable(Of Byte), ByVal p30 As Global.System.Nullable(Of Byte), ByVal p31 As Global.System.Nullable(Of Byte), ByVal p32 As Global.System.Nullable(Of Byte), ByVal p33 As Global.System.Nullable(Of Byte), ByVal p34 As Global.System.Nullable(Of Byte), ByVal p35 As Global.System.Nullable(Of Byte), ByVal p36 As Global.System.Nullable(Of Byte), ByVal p37 As Global.System.Nullable(Of Byte), ByVal p38 As Global.System.Nullable(Of Byte), ByVal p39 As String, ByVal p40 As Global.System.Nullable(Of Byte), ByVal p41 As Global.System.Nullable(Of Byte), ByVal p42 As Global.System.Nullable(Of Byte), ByVal p43 As Global.System.Nullable(Of Byte), ByVal p44 As Global.System.Nullable(Of Byte), ByVal p45 As String, ByVal p46 As String, ByVal p47 As Global.System.Nullable(Of Single), ByVal p48 As Global.System.Nullable(Of Single), ByVal p49 As Global.System.Nullable(Of Byte), ByVal p50 As Global.System.Nullable(Of Byte), ByVal p51 As Global.System.Nullable(Of Byte), ByVal p52 As String, ByVal p53 As Global.System.Nullable(Of Byte), ByVal p54 As Global.System.Nullable(Of Byte), ByVal p55 As Global.System.Nullable(Of Byte), ByVal p56 As Global.System.Nullable(Of Byte), ByVal p57 As Global.System.Nullable(Of Byte), ByVal p58 As Global.System.Nullable(Of Byte), ByVal p59 As Global.System.Nullable(Of Byte), ByVal p60 As Global.System.Nullable(Of Byte), ByVal p61 As Global.System.Nullable(Of Byte), ByVal p62 As Global.System.Nullable(Of Byte), ByVal p63 As Global.System.Nullable(Of Byte), ByVal p64 As Global.System.Nullable(Of Byte), ByVal p65 As Global.System.Nullable(Of Byte), ByVal p66 As String, ByVal p67 As Global.System.Nullable(Of Single), ByVal p68 As Global.System.Nullable(Of Byte), ByVal p69 As Global.System.Nullable(Of Byte), ByVal p70 As Global.System.Nullable(Of Byte), ByVal p71 As Global.System.Nullable(Of Byte), ByVal p72 As Global.System.Nullable(Of Byte), ByVal p73 As Global.System.Nullable(Of Byte), ByVal p74 As Global.System.Nullable(Of Byte), ByVal p75 As Global.System.Nullable(Of Byte), ByVal p76 As Global.System.Nullable(Of Byte), ByVal p77 As Global.System.Nullable(Of Byte), ByVal p78 As Global.System.Nullable(Of Byte), ByVal p79 As Global.System.Nullable(Of Byte), ByVal p80 As Global.System.Nullable(Of Byte), ByVal p81 As Global.System.Nullable(Of Byte), ByVal p82 As Global.System.Nullable(Of Byte), ByVal p83 As Global.System.Nullable(Of Byte), ByVal p84 As Global.System.Nullable(Of Byte), ByVal p85 As Global.System.Nullable(Of Byte), ByVal p86 As Global.System.Nullable(Of Integer), ByVal p87 As Global.System.Nullable(Of Single), ByVal p88 As Global.System.Nullable(Of Single), ByVal p89 As Global.System.Nullable(Of Single), ByVal p90 As Global.System.Nullable(Of Integer), ByVal p91 As Global.System.Nullable(Of Single), ByVal p92 As String, ByVal p93 As Global.System.Nullable(Of Byte), ByVal p94 As String, ByVal p95 As String, ByVal p96 As String, ByVal p97 As String, ByVal p98 As Global.System.Nullable(Of Integer), ByVal p99 As Global.System.Nullable(Of Byte), ByVal p100 As Global.System.Nullable(Of Single), ByVal p101 As Global.System.Nullable(Of Byte), ByVal p102 As Global.System.Nullable(Of Single), ByVal p103 As Global.System.Nullable(Of Single), ByVal p104 As Global.System.Nullable(Of Single), ByVal p105 As Global.System.Nullable(Of Single), ByVal p106 As Global.System.Nullable(Of Integer), ByVal p107 As Global.System.Nullable(Of Integer), ByVal p108 As String, ByVal p109 As String, ByVal p110 As String, ByVal p111 As String, ByVal p112 As String, ByVal p113 As String, ByVal p114 As String, ByVal p115 As String, ByVal p116 As String, ByVal p117 As String, ByVal p118 As Global.System.Nullable(Of Integer), ByVal p119 As Global.System.Nullable(Of Byte), ByVal p120 As Global.System.Nullable(Of Integer), ByVal p121 As Global.System.Nullable(Of Integer), ByVal p122 As Global.System.Nullable(Of Byte), ByVal p123 As Global.System.Nullable(Of Integer), ByVal p124 As Global.System.Nullable(Of Integer), ByVal p125 As Global.System.Nullable(Of Integer), ByVal p126 As Global.System.Nullable(Of Integer), ByVal p127 As Global.System.Nullable(Of Byte), ByVal p128 As Global.System.Nullable(Of Byte), ByVal p129 As Global.System.Nullable(Of Byte), ByVal p130 As Global.System.Nullable(Of Byte), ByVal p131 As Global.System.Nullable(Of Byte), ByVal p132 As Global.System.Nullable(Of Byte), ByVal p133 As Global.System.Nullable(Of Byte), ByVal p134 As Global.System.Nullable(Of Byte), ByVal p135 As Global.System.Nullable(Of Byte), ByVal p136 As Global.System.Nullable(Of Byte), ByVal p137 As Global.System.Nullable(Of Byte), ByVal p138 As Global.System.Nullable(Of Byte), ByVal p139 As Global.System.Nullable(Of Byte), ByVal p140 As Global.System.Nullable(Of Byte), ByVal p141 As Global.System.Nullable(Of Byte), ByVal p142 As String, ByVal p143 As String, ByVal p144 As Global.System.Nullable(Of Byte), ByVal p145 As Global.System.Nullable(Of Integer), ByVal p146 As Global.System.Nullable(Of Integer), ByVal p147 As Global.System.Nullable(Of Byte), ByVal p148 As Global.System.Nullable(Of Byte), ByVal p149 As Global.System.Nullable(Of Single), ByVal p150 As Global.System.Nullable(Of Byte), ByVal p151 As Global.System.Nullable(Of Byte), ByVal p152 As Global.System.Nullable(Of Byte), ByVal p153 As Global.System.Nullable(Of Byte), ByVal p154 As Short, ByVal p155 As Short) As Integer
            If (p1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(p1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(p2,Short)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(p3,Short)
            If (p4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(p4,String)
            End If
            If (p5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(p5.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (p6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(p6,String)
            End If
            If (p7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(p7,String)
            End If
            If (p8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(p8.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (p9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(p9.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (p10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(p10.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (p11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(p11.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (p12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(p12.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (p13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(p13,String)
            End If
            If (p14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(p14,String)
            End If
            If (p15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(p15.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (p16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(p16.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (p17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(p17.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (p18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(p18.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (p19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(p19.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (p20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(p20.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (p21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(p21.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (p22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(p22.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (p23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(p23.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (p24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(p24.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (p25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(p25.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (p26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(p26.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (p27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(p27.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (p28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(p28.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (p29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(p29.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (p30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(p30.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (p31.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(p31.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (p32.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(p32.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (p33.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(p33.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (p34.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(p34.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (p35.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(p35.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (p36.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(p36.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (p37.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(p37.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (p38.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(p38.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (p39 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(p39,String)
            End If
            If (p40.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(p40.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (p41.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(p41.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (p42.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(p42.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (p43.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(p43.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (p44.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(p44.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (p45 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(p45,String)
            End If
            If (p46 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(p46,String)
            End If
            If (p47.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(p47.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (p48.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(p48.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (p49.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(p49.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (p50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(p50.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (p51.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(p51.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (p52 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(p52,String)
            End If
            If (p53.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(p53.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (p54.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(p54.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (p55.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(p55.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (p56.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(p56.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (p57.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(p57.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (p58.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(p58.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (p59.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(p59.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (p60.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(p60.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (p61.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(p61.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (p62.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(p62.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (p63.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(p63.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (p64.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(p64.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (p65.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(p65.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (p66 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(p66,String)
            End If
            If (p67.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(p67.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (p68.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(p68.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (p69.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(p69.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (p70.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(p70.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (p71.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(p71.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (p72.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(p72.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (p73.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(p73.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (p74.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(p74.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (p75.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(p75.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (p76.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(p76.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (p77.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(p77.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (p78.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(p78.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (p79.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(p79.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (p80.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(p80.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (p81.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(p81.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (p82.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(p82.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (p83.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(p83.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (p84.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(p84.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (p85.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(p85.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (p86.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(p86.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (p87.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(p87.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (p88.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(p88.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (p89.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(p89.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (p90.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(p90.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (p91.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(p91.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (p92 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(p92,String)
            End If
            If (p93.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(p93.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (p94 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(p94,String)
            End If
            If (p95 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(p95,String)
            End If
            If (p96 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(p96,String)
            End If
            If (p97 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(p97,String)
            End If
            If (p98.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(p98.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (p99.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(p99.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (p100.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(p100.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (p101.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(p101.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (p102.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(p102.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (p103.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(p103.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (p104.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(p104.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (p105.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(p105.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (p106.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(p106.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (p107.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(p107.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (p108 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(p108,String)
            End If
            If (p109 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(p109,String)
            End If
            If (p110 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(p110,String)
            End If
            If (p111 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(p111,String)
            End If
            If (p112 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(p112,String)
            End If
            If (p113 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(p113,String)
            End If
            If (p114 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(p114,String)
            End If
            If (p115 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(p115,String)
            End If
            If (p116 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(p116,String)
            End If
            If (p117 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(p117,String)
            End If
            If (p118.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(p118.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (p119.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(p119.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (p120.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(p120.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (p121.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(p121.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (p122.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(p122.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (p123.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(p123.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (p124.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(p124.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (p125.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(p125.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (p126.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(p126.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (p127.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(p127.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (p128.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(p128.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (p129.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(p129.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (p130.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(p130.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (p131.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(p131.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (p132.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(p132.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (p133.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(p133.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (p134.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(p134.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (p135.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(p135.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (p136.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(p136.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (p137.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(p137.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (p138.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(p138.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (p139.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(p139.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (p140.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(p140.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (p141.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(p141.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (p142 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(p142,String)
            End If
            If (p143 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(p143,String)
            End If
            If (p144.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(p144.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (p145.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(p145.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (p146.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(p146.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (p147.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(p147.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (p148.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(p148.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (p149.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(p149.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (p150.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(p150.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (p151.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(p151.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (p152.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(p152.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (p153.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(p153.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(p154,Short)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(p155,Short)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal p1 As String, ByVal p4 As String, ByVal p5 As Global.System.Nullable(Of Long), ByVal p6 As String, ByVal p7 As String, ByVal p8 As Global.System.Nullable(Of Byte), ByVal p9 As Global.System.Nullable(Of Byte), ByVal p10 As Global.System.Nullable(Of Byte), ByVal p11 As Global.System.Nullable(Of Byte), ByVal p12 As Global.System.Nullable(Of Integer), ByVal p13 As String, ByVal p14 As String, ByVal p15 As Global.System.Nullable(Of Byte), ByVal p16 As Global.System.Nullable(Of Byte), ByVal p17 As Global.System.Nullable(Of Single), ByVal p18 As Global.System.Nullable(Of Single), ByVal p19 As Global.System.Nullable(Of Single), ByVal p20 As Global.System.Nullable(Of Single), ByVal p21 As Global.System.Nullable(Of Integer), ByVal p22 As Global.System.Nullable(Of Integer), ByVal p23 As Global.System.Nullable(Of Single), ByVal p24 As Global.System.Nullable(Of Single), ByVal p25 As Global.System.Nullable(Of Single), ByVal p26 As Global.System.Nullable(Of Integer), ByVal p27 As Global.System.Nullable(Of Single), ByVal p28 As Global.System.Nullable(Of Single), ByVal p29 As Global.System.Nullable(Of Byte), ByVal p30 As Global.System.Nullable(Of Byte), ByVal p31 As Global.System.Nullable(Of Byte), ByVal p32 As Global.System.Nullable(Of Byte), ByVal p33 As Global.System.Nullable(Of Byte), ByVal p34 As Global.System.Nullable(Of Byte), ByVal p35 As Global.System.Nullable(Of Byte), ByVal p36 As Global.System.Nullable(Of Byte), ByVal p37 As Global.System.Nullable(Of Byte), ByVal p38 As Global.System.Nullable(Of Byte), ByVal p39 As String, ByVal p40 As Global.System.Nullable(Of Byte), ByVal p41 As Global.System.Nullable(Of Byte), ByVal p42 As Global.System.Nullable(Of Byte), ByVal p43 As Global.System.Nullable(Of Byte), ByVal p44 As Global.System.Nullable(Of Byte), ByVal p45 As String, ByVal p46 As String, ByVal p47 As Global.System.Nullable(Of Single), ByVal p48 As Global.System.Nullable(Of Single), ByVal p49 As Global.System.Nullable(Of Byte), ByVal p50 As Global.System.Nullable(Of Byte), ByVal p51 As Global.System.Nullable(Of Byte), ByVal p52 As String, ByVal p53 As Global.System.Nullable(Of Byte), ByVal p54 As Global.System.Nullable(Of Byte), ByVal p55 As Global.System.Nullable(Of Byte), ByVal p56 As Global.System.Nullable(Of Byte), ByVal p57 As Global.System.Nullable(Of Byte), ByVal p58 As Global.System.Nullable(Of Byte), ByVal p59 As Global.System.Nullable(Of Byte), ByVal p60 As Global.System.Nullable(Of Byte), ByVal p61 As Global.System.Nullable(Of Byte), ByVal p62 As Global.System.Nullable(Of Byte), ByVal p63 As Global.System.Nullable(Of Byte), ByVal p64 As Global.System.Nullable(Of Byte), ByVal p65 As Global.System.Nullable(Of Byte), ByVal p66 As String, ByVal p67 As Global.System.Nullable(Of Single), ByVal p68 As Global.System.Nullable(Of Byte), ByVal p69 As Global.System.Nullable(Of Byte), ByVal p70 As Global.System.Nullable(Of Byte), ByVal p71 As Global.System.Nullable(Of Byte), ByVal p72 As Global.System.Nullable(Of Byte), ByVal p73 As Global.System.Nullable(Of Byte), ByVal p74 As Global.System.Nullable(Of Byte), ByVal p75 As Global.System.Nullable(Of Byte), ByVal p76 As Global.System.Nullable(Of Byte), ByVal p77 As Global.System.Nullable(Of Byte), ByVal p78 As Global.System.Nullable(Of Byte), ByVal p79 As Global.System.Nullable(Of Byte), ByVal p80 As Global.System.Nullable(Of Byte), ByVal p81 As Global.System.Nullable(Of Byte), ByVal p82 As Global.System.Nullable(Of Byte), ByVal p83 As Global.System.Nullable(Of Byte), ByVal p84 As Global.System.Nullable(Of Byte), ByVal p85 As Global.System.Nullable(Of Byte), ByVal p86 As Global.System.Nullable(Of Integer), ByVal p87 As Global.System.Nullable(Of Single), ByVal p88 As Global.System.Nullable(Of Single), ByVal p89 As Global.System.Nullable(Of Single), ByVal p90 As Global.System.Nullable(Of Integer), ByVal p91 As Global.System.Nullable(Of Single), ByVal p92 As String, ByVal p93 As Global.System.Nullable(Of Byte), ByVal p94 As String, ByVal p95 As String, ByVal p96 As String, ByVal p97 As String, ByVal p98 As Global.System.Nullable(Of Integer), ByVal p99 As Global.System.Nullable(Of Byte), ByVal p100 As Global.System.Nullable(Of Single), ByVal p101 As Global.System.Nullable(Of Byte), ByVal p102 As Global.System.Nullable(Of Single), ByVal p103 As Global.System.Nullable(Of Single), ByVal p104 As Global.System.Nullable(Of Single), ByVal p105 As Global.System.Nullable(Of Single), ByVal p106 As Global.System.Nullable(Of Integer), ByVal p107 As Global.System.Nullable(Of Integer), ByVal p108 As String, ByVal p109 As String, ByVal p110 As String, ByVal p111 As String, ByVal p112 As String, ByVal p113 As String, ByVal p114 As String, ByVal p115 As String, ByVal p116 As String, ByVal p117 As String, ByVal p118 As Global.System.Nullable(Of Integer), ByVal p119 As Global.System.Nullable(Of Byte), ByVal p120 As Global.System.Nullable(Of Integer), ByVal p121 As Global.System.Nullable(Of Integer), ByVal p122 As Global.System.Nullable(Of Byte), ByVal p123 As Global.System.Nullable(Of Integer), ByVal p124 As Global.System.Nullable(Of Integer), ByVal p125 As Global.System.Nullable(Of Integer), ByVal p126 As Global.System.Nullable(Of Integer), ByVal p127 As Global.System.Nullable(Of Byte), ByVal p128 As Global.System.Nullable(Of Byte), ByVal p129 As Global.System.Nullable(Of Byte), ByVal p130 As Global.System.Nullable(Of Byte), ByVal p131 As Global.System.Nullable(Of Byte), ByVal p132 As Global.System.Nullable(Of Byte), ByVal p133 As Global.System.Nullable(Of Byte), ByVal p134 As Global.System.Nullable(Of Byte), ByVal p135 As Global.System.Nullable(Of Byte), ByVal p136 As Global.System.Nullable(Of Byte), ByVal p137 As Global.System.Nullable(Of Byte), ByVal p138 As Global.System.Nullable(Of Byte), ByVal p139 As Global.System.Nullable(Of Byte), ByVal p140 As Global.System.Nullable(Of Byte), ByVal p141 As Global.System.Nullable(Of Byte), ByVal p142 As String, ByVal p143 As String, ByVal p144 As Global.System.Nullable(Of Byte), ByVal p145 As Global.System.Nullable(Of Integer), ByVal p146 As Global.System.Nullable(Of Integer), ByVal p147 As Global.System.Nullable(Of Byte), ByVal p148 As Global.System.Nullable(Of Byte), ByVal p149 As Global.System.Nullable(Of Single), ByVal p150 As Global.System.Nullable(Of Byte), ByVal p151 As Global.System.Nullable(Of Byte), ByVal p152 As Global.System.Nullable(Of Byte), ByVal p153 As Global.System.Nullable(Of Byte), ByVal p154 As Short, ByVal p155 As Short) As Integer
            Return Me.Update(p1, p154, p155, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15, p16, p17, p18, p19, p20, p21, p22, p23, p24, p25, p26, p27, p28, p29, p30, p31, p32, p33, p34, p35, p36, p37, p38, p39, p40, p41, p42, p43, p44, p45, p46, p47, p48, p49, p50, p51, p52, p53, p54, p55, p56, p57, p58, p59, p60, p61, p62, p63, p64, p65, p66, p67, p68, p69, p70, p71, p72, p73, p74, p75, p76, p77, p78, p79, p80, p81, p82, p83, p84, p85, p86, p87, p88, p89, p90, p91, p92, p93, p94, p95, p96, p97, p98, p99, p100, p101, p102, p103, p104, p105, p106, p107, p108, p109, p110, p111, p112, p113, p114, p115, p116, p117, p118, p119, p120, p121, p122, p123, p124, p125, p126, p127, p128, p129, p130, p131, p132, p133, p134, p135, p136, p137, p138, p139, p140, p141, p142, p143, p144, p145, p146, p147, p148, p149, p150, p151, p152, p153, p154, p155)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteAll() As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(5)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeletePar(ByVal p1 As Short) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(p1,Short)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function SetGen(ByVal p1 As String, ByVal p2 As String, ByVal p3 As Short, ByVal p4 As Short) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(7)
            If (p1 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(p1,String)
            End If
            If (p2 Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(p2,String)
            End If
            command.Parameters(2).Value = CType(p3,Short)
            command.Parameters(3).Value = CType(p4,Short)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateIDMaster(ByVal p1 As String) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(8)
            If (p1 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(p1,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateLocazione(ByVal p1 As String, ByVal p2 As Short, ByVal p3 As Short) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(9)
            If (p1 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(p1,String)
            End If
            command.Parameters(1).Value = CType(p2,Short)
            command.Parameters(2).Value = CType(p3,Short)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateMatricola(ByVal p1 As String, ByVal p2 As Short, ByVal p3 As Short) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(10)
            If (p1 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(p1,String)
            End If
            command.Parameters(1).Value = CType(p2,Short)
            command.Parameters(2).Value = CType(p3,Short)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetContatoreConfig(ByVal p1 As Short, ByVal p2 As Short) As Object
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(11)
            command.Parameters(0).Value = CType(p1,Short)
            command.Parameters(1).Value = CType(p2,Short)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetNumL2() As Object
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(12)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateContatore(ByVal p1 As Global.System.Nullable(Of Long), ByVal p2 As Short, ByVal p3 As Short) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(13)
            If (p1.HasValue = true) Then
                command.Parameters(0).Value = CType(p1.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(p2,Short)
            command.Parameters(2).Value = CType(p3,Short)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
