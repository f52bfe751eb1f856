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
    Public Class TabUsciteGestioneImpiantoTableAdapter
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
            tableMapping.DataSetTable = "TabUsciteGestioneImpianto"
            tableMapping.ColumnMappings.Add("IDMaster", "IDMaster")
            tableMapping.ColumnMappings.Add("IndSlave1", "IndSlave1")
            tableMapping.ColumnMappings.Add("IndSlave2", "IndSlave2")
            tableMapping.ColumnMappings.Add("Out", "Out")
            tableMapping.ColumnMappings.Add("C_InputDGT", "C_InputDGT")
            tableMapping.ColumnMappings.Add("C_InputDGT_0", "C_InputDGT_0")
            tableMapping.ColumnMappings.Add("C_InputDGT_n", "C_InputDGT_n")
            tableMapping.ColumnMappings.Add("C_InputDGT_IndRif", "C_InputDGT_IndRif")
            tableMapping.ColumnMappings.Add("C_SogliaTemp", "C_SogliaTemp")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_IndRif", "C_SogliaTemp_IndRif")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_Isteresi", "C_SogliaTemp_Isteresi")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_LimPT1", "C_SogliaTemp_LimPT1")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_TempPT1", "C_SogliaTemp_TempPT1")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_LimPT2", "C_SogliaTemp_LimPT2")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_TempPT2", "C_SogliaTemp_TempPT2")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_LimPT3", "C_SogliaTemp_LimPT3")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_TempPT3", "C_SogliaTemp_TempPT3")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_LimNTC", "C_SogliaTemp_LimNTC")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_TempNTC", "C_SogliaTemp_TempNTC")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_LimPT1_E", "C_SogliaTemp_LimPT1_E")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_TempPT1_E", "C_SogliaTemp_TempPT1_E")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_LimPT2_E", "C_SogliaTemp_LimPT2_E")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_TempPT2_E", "C_SogliaTemp_TempPT2_E")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_LimPT3_E", "C_SogliaTemp_LimPT3_E")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_TempPT3_E", "C_SogliaTemp_TempPT3_E")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_LimNTC_E", "C_SogliaTemp_LimNTC_E")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_TempNTC_E", "C_SogliaTemp_TempNTC_E")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_LimEXT", "C_SogliaTemp_LimEXT")
            tableMapping.ColumnMappings.Add("C_SogliaTemp_TempEXT", "C_SogliaTemp_TempEXT")
            tableMapping.ColumnMappings.Add("C_DeltaTemp", "C_DeltaTemp")
            tableMapping.ColumnMappings.Add("C_DeltaTemp_IndRif", "C_DeltaTemp_IndRif")
            tableMapping.ColumnMappings.Add("C_DeltaTemp_Isteresi", "C_DeltaTemp_Isteresi")
            tableMapping.ColumnMappings.Add("C_DeltaTemp_SondaA", "C_DeltaTemp_SondaA")
            tableMapping.ColumnMappings.Add("C_DeltaTemp_SondaB", "C_DeltaTemp_SondaB")
            tableMapping.ColumnMappings.Add("C_DeltaTemp_Diff", "C_DeltaTemp_Diff")
            tableMapping.ColumnMappings.Add("C_DeltaTemp_Diff_Lim", "C_DeltaTemp_Diff_Lim")
            tableMapping.ColumnMappings.Add("C_SogliaSgnAn", "C_SogliaSgnAn")
            tableMapping.ColumnMappings.Add("C_SogliaSgnAn_IndRif", "C_SogliaSgnAn_IndRif")
            tableMapping.ColumnMappings.Add("C_SogliaSgnAn_Isteresi", "C_SogliaSgnAn_Isteresi")
            tableMapping.ColumnMappings.Add("C_SogliaSgnAn_In", "C_SogliaSgnAn_In")
            tableMapping.ColumnMappings.Add("C_SogliaSgnAn_Val", "C_SogliaSgnAn_Val")
            tableMapping.ColumnMappings.Add("C_SogliaSgnAn_Val_Lim", "C_SogliaSgnAn_Val_Lim")
            tableMapping.ColumnMappings.Add("C_OutBririzo", "C_OutBririzo")
            tableMapping.ColumnMappings.Add("C_OutBririzo_Min", "C_OutBririzo_Min")
            tableMapping.ColumnMappings.Add("C_OutBririzo_Max", "C_OutBririzo_Max")
            tableMapping.ColumnMappings.Add("C_OutMod", "C_OutMod")
            tableMapping.ColumnMappings.Add("C_OutMod_IndRif", "C_OutMod_IndRif")
            tableMapping.ColumnMappings.Add("C_OutMod_SondaA", "C_OutMod_SondaA")
            tableMapping.ColumnMappings.Add("C_OutMod_SondaB", "C_OutMod_SondaB")
            tableMapping.ColumnMappings.Add("C_OutMod_DeltaMin", "C_OutMod_DeltaMin")
            tableMapping.ColumnMappings.Add("C_OutMod_DeltaMax", "C_OutMod_DeltaMax")
            tableMapping.ColumnMappings.Add("C_OutMod_ModStart", "C_OutMod_ModStart")
            tableMapping.ColumnMappings.Add("C_ValvMix", "C_ValvMix")
            tableMapping.ColumnMappings.Add("C_ValvMix_TipoFunz", "C_ValvMix_TipoFunz")
            tableMapping.ColumnMappings.Add("C_ValvMix_Delta", "C_ValvMix_Delta")
            tableMapping.ColumnMappings.Add("C_ValvMix_Caldo_PuntoFissoRidotto", "C_ValvMix_Caldo_PuntoFissoRidotto")
            tableMapping.ColumnMappings.Add("C_ValvMix_Caldo_PuntoFissoComfort", "C_ValvMix_Caldo_PuntoFissoComfort")
            tableMapping.ColumnMappings.Add("C_ValvMix_Caldo_CurvaClimatica", "C_ValvMix_Caldo_CurvaClimatica")
            tableMapping.ColumnMappings.Add("C_ValvMix_Caldo_TempClimRidotto", "C_ValvMix_Caldo_TempClimRidotto")
            tableMapping.ColumnMappings.Add("C_ValvMix_Caldo_TempClimComfort", "C_ValvMix_Caldo_TempClimComfort")
            tableMapping.ColumnMappings.Add("C_ValvMix_Caldo_LimMaxCalc", "C_ValvMix_Caldo_LimMaxCalc")
            tableMapping.ColumnMappings.Add("C_ValvMix_Caldo_LimMinCalc", "C_ValvMix_Caldo_LimMinCalc")
            tableMapping.ColumnMappings.Add("C_ValvMix_Freddo_PuntoFissoRidotto", "C_ValvMix_Freddo_PuntoFissoRidotto")
            tableMapping.ColumnMappings.Add("C_ValvMix_Freddo_PuntoFissoComfort", "C_ValvMix_Freddo_PuntoFissoComfort")
            tableMapping.ColumnMappings.Add("C_ValvMix_Freddo_CurvaClimatica", "C_ValvMix_Freddo_CurvaClimatica")
            tableMapping.ColumnMappings.Add("C_ValvMix_Freddo_TempClimRidotto", "C_ValvMix_Freddo_TempClimRidotto")
            tableMapping.ColumnMappings.Add("C_ValvMix_Freddo_TempClimComfort", "C_ValvMix_Freddo_TempClimComfort")
            tableMapping.ColumnMappings.Add("C_ValvMix_Freddo_LimMaxCalc", "C_ValvMix_Freddo_LimMaxCalc")
            tableMapping.ColumnMappings.Add("C_ValvMix_Freddo_LimMinCalc", "C_ValvMix_Freddo_LimMinCalc")
            tableMapping.ColumnMappings.Add("C_ValvMix_PeriodoCamp", "C_ValvMix_PeriodoCamp")
            tableMapping.ColumnMappings.Add("C_ValvMix_PidP", "C_ValvMix_PidP")
            tableMapping.ColumnMappings.Add("C_ValvMix_PidI", "C_ValvMix_PidI")
            tableMapping.ColumnMappings.Add("C_ValvMix_PidD", "C_ValvMix_PidD")
            tableMapping.ColumnMappings.Add("C_ValvMix_Corsa", "C_ValvMix_Corsa")
            tableMapping.ColumnMappings.Add("C_ValvMix_3pt", "C_ValvMix_3pt")
            tableMapping.ColumnMappings.Add("C_ValvMix_RichiestaCaldaia", "C_ValvMix_RichiestaCaldaia")
            tableMapping.ColumnMappings.Add("C_OutPropInAn", "C_OutPropInAn")
            tableMapping.ColumnMappings.Add("C_OutPropInAn_IndRif", "C_OutPropInAn_IndRif")
            tableMapping.ColumnMappings.Add("C_OutPropInAn_SondaA", "C_OutPropInAn_SondaA")
            tableMapping.ColumnMappings.Add("C_OutPropInAn_SondaB", "C_OutPropInAn_SondaB")
            tableMapping.ColumnMappings.Add("C_OutPropInAn_DeltaMin", "C_OutPropInAn_DeltaMin")
            tableMapping.ColumnMappings.Add("C_OutPropInAn_DeltaMax", "C_OutPropInAn_DeltaMax")
            tableMapping.ColumnMappings.Add("C_OutPropBririzo", "C_OutPropBririzo")
            tableMapping.ColumnMappings.Add("C_OutPropBririzo_IndMin", "C_OutPropBririzo_IndMin")
            tableMapping.ColumnMappings.Add("C_OutPropBririzo_IndMax", "C_OutPropBririzo_IndMax")
            tableMapping.ColumnMappings.Add("C_OutPropBririzo_OutMin", "C_OutPropBririzo_OutMin")
            tableMapping.ColumnMappings.Add("C_OutPropBririzo_OutMax", "C_OutPropBririzo_OutMax")
            tableMapping.ColumnMappings.Add("C_Gen", "C_Gen")
            tableMapping.ColumnMappings.Add("C_Gen_Isteresi_Tempo_Attivazione", "C_Gen_Isteresi_Tempo_Attivazione")
            tableMapping.ColumnMappings.Add("C_Gen_Isteresi_Tempo_Disattivazione", "C_Gen_Isteresi_Tempo_Disattivazione")
            tableMapping.ColumnMappings.Add("C_ValvMix_IndSondaRif", "C_ValvMix_IndSondaRif")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TabUsciteGestioneImpianto] WHERE (([IndSlave1] = @p1) AND ([IndSlav"& _ 
                "e2] = @p2) AND ([Out] = @p3))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Out", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [TabUsciteGestioneImpianto] ([IDMaster], [IndSlave1], [IndSlave2], ["& _ 
                "Out], [C_InputDGT], [C_InputDGT_0], [C_InputDGT_n], [C_InputDGT_IndRif], [C_Sogl"& _ 
                "iaTemp], [C_SogliaTemp_IndRif], [C_SogliaTemp_Isteresi], [C_SogliaTemp_LimPT1], "& _ 
                "[C_SogliaTemp_TempPT1], [C_SogliaTemp_LimPT2], [C_SogliaTemp_TempPT2], [C_Soglia"& _ 
                "Temp_LimPT3], [C_SogliaTemp_TempPT3], [C_SogliaTemp_LimNTC], [C_SogliaTemp_TempN"& _ 
                "TC], [C_SogliaTemp_LimPT1_E], [C_SogliaTemp_TempPT1_E], [C_SogliaTemp_LimPT2_E],"& _ 
                " [C_SogliaTemp_TempPT2_E], [C_SogliaTemp_LimPT3_E], [C_SogliaTemp_TempPT3_E], [C"& _ 
                "_SogliaTemp_LimNTC_E], [C_SogliaTemp_TempNTC_E], [C_SogliaTemp_LimEXT], [C_Sogli"& _ 
                "aTemp_TempEXT], [C_DeltaTemp], [C_DeltaTemp_IndRif], [C_DeltaTemp_Isteresi], [C_"& _ 
                "DeltaTemp_SondaA], [C_DeltaTemp_SondaB], [C_DeltaTemp_Diff], [C_DeltaTemp_Diff_L"& _ 
                "im], [C_SogliaSgnAn], [C_SogliaSgnAn_IndRif], [C_SogliaSgnAn_Isteresi], [C_Sogli"& _ 
                "aSgnAn_In], [C_SogliaSgnAn_Val], [C_SogliaSgnAn_Val_Lim], [C_OutBririzo], [C_Out"& _ 
                "Bririzo_Min], [C_OutBririzo_Max], [C_OutMod], [C_OutMod_IndRif], [C_OutMod_Sonda"& _ 
                "A], [C_OutMod_SondaB], [C_OutMod_DeltaMin], [C_OutMod_DeltaMax], [C_OutMod_ModSt"& _ 
                "art], [C_ValvMix], [C_ValvMix_TipoFunz], [C_ValvMix_Delta], [C_ValvMix_Caldo_Pun"& _ 
                "toFissoRidotto], [C_ValvMix_Caldo_PuntoFissoComfort], [C_ValvMix_Caldo_CurvaClim"& _ 
                "atica], [C_ValvMix_Caldo_TempClimRidotto], [C_ValvMix_Caldo_TempClimComfort], [C"& _ 
                "_ValvMix_Caldo_LimMaxCalc], [C_ValvMix_Caldo_LimMinCalc], [C_ValvMix_Freddo_Punt"& _ 
                "oFissoRidotto], [C_ValvMix_Freddo_PuntoFissoComfort], [C_ValvMix_Freddo_CurvaCli"& _ 
                "matica], [C_ValvMix_Freddo_TempClimRidotto], [C_ValvMix_Freddo_TempClimComfort],"& _ 
                " [C_ValvMix_Freddo_LimMaxCalc], [C_ValvMix_Freddo_LimMinCalc], [C_ValvMix_Period"& _ 
                "oCamp], [C_ValvMix_PidP], [C_ValvMix_PidI], [C_ValvMix_PidD], [C_ValvMix_Corsa],"& _ 
                " [C_ValvMix_3pt], [C_ValvMix_RichiestaCaldaia], [C_OutPropInAn], [C_OutPropInAn_"& _ 
                "IndRif], [C_OutPropInAn_SondaA], [C_OutPropInAn_SondaB], [C_OutPropInAn_DeltaMin"& _ 
                "], [C_OutPropInAn_DeltaMax], [C_OutPropBririzo], [C_OutPropBririzo_IndMin], [C_O"& _ 
                "utPropBririzo_IndMax], [C_OutPropBririzo_OutMin], [C_OutPropBririzo_OutMax], [C_"& _ 
                "Gen], [C_Gen_Isteresi_Tempo_Attivazione], [C_Gen_Isteresi_Tempo_Disattivazione],"& _ 
                " [C_ValvMix_IndSondaRif]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @"& _ 
                "p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p2"& _ 
                "3, @p24, @p25, @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35, @p36,"& _ 
                " @p37, @p38, @p39, @p40, @p41, @p42, @p43, @p44, @p45, @p46, @p47, @p48, @p49, @"& _ 
                "p50, @p51, @p52, @p53, @p54, @p55, @p56, @p57, @p58, @p59, @p60, @p61, @p62, @p6"& _ 
                "3, @p64, @p65, @p66, @p67, @p68, @p69, @p70, @p71, @p72, @p73, @p74, @p75, @p76,"& _ 
                " @p77, @p78, @p79, @p80, @p81, @p82, @p83, @p84, @p85, @p86, @p87, @p88, @p89, @"& _ 
                "p90, @p91)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IDMaster", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Out", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_InputDGT", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_InputDGT_0", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_InputDGT_n", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_InputDGT_IndRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_IndRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_Isteresi", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimPT1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempPT1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimPT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempPT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimPT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempPT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimNTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempNTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p20", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimPT1_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p21", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempPT1_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p22", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimPT2_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p23", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempPT2_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p24", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimPT3_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p25", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempPT3_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p26", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimNTC_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p27", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempNTC_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p28", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimEXT", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p29", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempEXT", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p30", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p31", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp_IndRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p32", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp_Isteresi", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p33", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp_SondaA", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p34", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp_SondaB", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p35", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp_Diff", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p36", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp_Diff_Lim", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p37", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaSgnAn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p38", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaSgnAn_IndRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p39", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaSgnAn_Isteresi", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p40", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaSgnAn_In", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p41", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaSgnAn_Val", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p42", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaSgnAn_Val_Lim", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p43", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutBririzo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p44", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutBririzo_Min", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p45", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutBririzo_Max", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p46", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p47", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod_IndRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p48", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod_SondaA", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p49", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod_SondaB", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p50", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod_DeltaMin", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p51", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod_DeltaMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p52", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod_ModStart", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p53", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p54", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_TipoFunz", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p55", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Delta", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p56", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_PuntoFissoRidotto", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p57", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_PuntoFissoComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p58", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_CurvaClimatica", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p59", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_TempClimRidotto", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p60", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_TempClimComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p61", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_LimMaxCalc", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p62", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_LimMinCalc", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p63", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_PuntoFissoRidotto", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p64", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_PuntoFissoComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p65", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_CurvaClimatica", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p66", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_TempClimRidotto", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p67", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_TempClimComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p68", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_LimMaxCalc", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p69", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_LimMinCalc", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p70", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_PeriodoCamp", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p71", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_PidP", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p72", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_PidI", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p73", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_PidD", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p74", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Corsa", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p75", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_3pt", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p76", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_RichiestaCaldaia", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p77", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropInAn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p78", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropInAn_IndRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p79", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropInAn_SondaA", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p80", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropInAn_SondaB", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p81", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropInAn_DeltaMin", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p82", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropInAn_DeltaMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p83", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropBririzo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p84", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropBririzo_IndMin", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p85", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropBririzo_IndMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p86", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropBririzo_OutMin", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p87", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropBririzo_OutMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p88", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_Gen", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p89", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_Gen_Isteresi_Tempo_Attivazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p90", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_Gen_Isteresi_Tempo_Disattivazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p91", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_IndSondaRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [TabUsciteGestioneImpianto] SET [IDMaster] = @p1, [IndSlave1] = @p2, [Ind"& _ 
                "Slave2] = @p3, [Out] = @p4, [C_InputDGT] = @p5, [C_InputDGT_0] = @p6, [C_InputDG"& _ 
                "T_n] = @p7, [C_InputDGT_IndRif] = @p8, [C_SogliaTemp] = @p9, [C_SogliaTemp_IndRi"& _ 
                "f] = @p10, [C_SogliaTemp_Isteresi] = @p11, [C_SogliaTemp_LimPT1] = @p12, [C_Sogl"& _ 
                "iaTemp_TempPT1] = @p13, [C_SogliaTemp_LimPT2] = @p14, [C_SogliaTemp_TempPT2] = @"& _ 
                "p15, [C_SogliaTemp_LimPT3] = @p16, [C_SogliaTemp_TempPT3] = @p17, [C_SogliaTemp_"& _ 
                "LimNTC] = @p18, [C_SogliaTemp_TempNTC] = @p19, [C_SogliaTemp_LimPT1_E] = @p20, ["& _ 
                "C_SogliaTemp_TempPT1_E] = @p21, [C_SogliaTemp_LimPT2_E] = @p22, [C_SogliaTemp_Te"& _ 
                "mpPT2_E] = @p23, [C_SogliaTemp_LimPT3_E] = @p24, [C_SogliaTemp_TempPT3_E] = @p25"& _ 
                ", [C_SogliaTemp_LimNTC_E] = @p26, [C_SogliaTemp_TempNTC_E] = @p27, [C_SogliaTemp"& _ 
                "_LimEXT] = @p28, [C_SogliaTemp_TempEXT] = @p29, [C_DeltaTemp] = @p30, [C_DeltaTe"& _ 
                "mp_IndRif] = @p31, [C_DeltaTemp_Isteresi] = @p32, [C_DeltaTemp_SondaA] = @p33, ["& _ 
                "C_DeltaTemp_SondaB] = @p34, [C_DeltaTemp_Diff] = @p35, [C_DeltaTemp_Diff_Lim] = "& _ 
                "@p36, [C_SogliaSgnAn] = @p37, [C_SogliaSgnAn_IndRif] = @p38, [C_SogliaSgnAn_Iste"& _ 
                "resi] = @p39, [C_SogliaSgnAn_In] = @p40, [C_SogliaSgnAn_Val] = @p41, [C_SogliaSg"& _ 
                "nAn_Val_Lim] = @p42, [C_OutBririzo] = @p43, [C_OutBririzo_Min] = @p44, [C_OutBri"& _ 
                "rizo_Max] = @p45, [C_OutMod] = @p46, [C_OutMod_IndRif] = @p47, [C_OutMod_SondaA]"& _ 
                " = @p48, [C_OutMod_SondaB] = @p49, [C_OutMod_DeltaMin] = @p50, [C_OutMod_DeltaMa"& _ 
                "x] = @p51, [C_OutMod_ModStart] = @p52, [C_ValvMix] = @p53, [C_ValvMix_TipoFunz] "& _ 
                "= @p54, [C_ValvMix_Delta] = @p55, [C_ValvMix_Caldo_PuntoFissoRidotto] = @p56, [C"& _ 
                "_ValvMix_Caldo_PuntoFissoComfort] = @p57, [C_ValvMix_Caldo_CurvaClimatica] = @p5"& _ 
                "8, [C_ValvMix_Caldo_TempClimRidotto] = @p59, [C_ValvMix_Caldo_TempClimComfort] ="& _ 
                " @p60, [C_ValvMix_Caldo_LimMaxCalc] = @p61, [C_ValvMix_Caldo_LimMinCalc] = @p62,"& _ 
                " [C_ValvMix_Freddo_PuntoFissoRidotto] = @p63, [C_ValvMix_Freddo_PuntoFissoComfor"& _ 
                "t] = @p64, [C_ValvMix_Freddo_CurvaClimatica] = @p65, [C_ValvMix_Freddo_TempClimR"& _ 
                "idotto] = @p66, [C_ValvMix_Freddo_TempClimComfort] = @p67, [C_ValvMix_Freddo_Lim"& _ 
                "MaxCalc] = @p68, [C_ValvMix_Freddo_LimMinCalc] = @p69, [C_ValvMix_PeriodoCamp] ="& _ 
                " @p70, [C_ValvMix_PidP] = @p71, [C_ValvMix_PidI] = @p72, [C_ValvMix_PidD] = @p73"& _ 
                ", [C_ValvMix_Corsa] = @p74, [C_ValvMix_3pt] = @p75, [C_ValvMix_RichiestaCaldaia]"& _ 
                " = @p76, [C_OutPropInAn] = @p77, [C_OutPropInAn_IndRif] = @p78, [C_OutPropInAn_S"& _ 
                "ondaA] = @p79, [C_OutPropInAn_SondaB] = @p80, [C_OutPropInAn_DeltaMin] = @p81, ["& _ 
                "C_OutPropInAn_DeltaMax] = @p82, [C_OutPropBririzo] = @p83, [C_OutPropBririzo_Ind"& _ 
                "Min] = @p84, [C_OutPropBririzo_IndMax] = @p85, [C_OutPropBririzo_OutMin] = @p86,"& _ 
                " [C_OutPropBririzo_OutMax] = @p87, [C_Gen] = @p88, [C_Gen_Isteresi_Tempo_Attivaz"& _ 
                "ione] = @p89, [C_Gen_Isteresi_Tempo_Disattivazione] = @p90, [C_ValvMix_IndSondaR"& _ 
                "if] = @p91 WHERE (([IndSlave1] = @p92) AND ([IndSlave2] = @p93) AND ([Out] = @p9"& _ 
                "4))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IDMaster", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Out", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_InputDGT", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_InputDGT_0", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_InputDGT_n", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_InputDGT_IndRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_IndRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_Isteresi", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimPT1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempPT1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimPT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempPT2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimPT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempPT3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimNTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempNTC", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p20", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimPT1_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p21", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempPT1_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p22", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimPT2_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p23", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempPT2_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p24", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimPT3_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p25", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempPT3_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p26", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimNTC_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p27", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempNTC_E", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p28", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_LimEXT", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p29", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaTemp_TempEXT", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p30", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p31", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp_IndRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p32", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp_Isteresi", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p33", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp_SondaA", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p34", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp_SondaB", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p35", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp_Diff", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p36", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_DeltaTemp_Diff_Lim", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p37", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaSgnAn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p38", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaSgnAn_IndRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p39", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaSgnAn_Isteresi", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p40", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaSgnAn_In", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p41", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaSgnAn_Val", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p42", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_SogliaSgnAn_Val_Lim", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p43", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutBririzo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p44", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutBririzo_Min", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p45", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutBririzo_Max", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p46", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p47", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod_IndRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p48", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod_SondaA", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p49", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod_SondaB", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p50", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod_DeltaMin", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p51", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod_DeltaMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p52", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutMod_ModStart", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p53", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p54", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_TipoFunz", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p55", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Delta", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p56", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_PuntoFissoRidotto", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p57", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_PuntoFissoComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p58", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_CurvaClimatica", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p59", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_TempClimRidotto", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p60", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_TempClimComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p61", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_LimMaxCalc", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p62", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Caldo_LimMinCalc", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p63", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_PuntoFissoRidotto", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p64", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_PuntoFissoComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p65", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_CurvaClimatica", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p66", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_TempClimRidotto", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p67", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_TempClimComfort", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p68", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_LimMaxCalc", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p69", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Freddo_LimMinCalc", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p70", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_PeriodoCamp", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p71", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_PidP", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p72", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_PidI", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p73", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_PidD", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p74", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_Corsa", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p75", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_3pt", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p76", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_RichiestaCaldaia", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p77", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropInAn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p78", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropInAn_IndRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p79", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropInAn_SondaA", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p80", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropInAn_SondaB", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p81", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropInAn_DeltaMin", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p82", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropInAn_DeltaMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p83", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropBririzo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p84", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropBririzo_IndMin", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p85", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropBririzo_IndMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p86", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropBririzo_OutMin", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p87", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_OutPropBririzo_OutMax", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p88", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_Gen", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p89", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_Gen_Isteresi_Tempo_Attivazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p90", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_Gen_Isteresi_Tempo_Disattivazione", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p91", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "C_ValvMix_IndSondaRif", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p92", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p93", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p94", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Out", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DatabaseConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDMaster], [IndSlave1], [IndSlave2], [Out], [C_InputDGT], [C_InputDGT_0]"& _ 
                ", [C_InputDGT_n], [C_InputDGT_IndRif], [C_SogliaTemp], [C_SogliaTemp_IndRif], [C"& _ 
                "_SogliaTemp_Isteresi], [C_SogliaTemp_LimPT1], [C_SogliaTemp_TempPT1], [C_SogliaT"& _ 
                "emp_LimPT2], [C_SogliaTemp_TempPT2], [C_SogliaTemp_LimPT3], [C_SogliaTemp_TempPT"& _ 
                "3], [C_SogliaTemp_LimNTC], [C_SogliaTemp_TempNTC], [C_SogliaTemp_LimPT1_E], [C_S"& _ 
                "ogliaTemp_TempPT1_E], [C_SogliaTemp_LimPT2_E], [C_SogliaTemp_TempPT2_E], [C_Sogl"& _ 
                "iaTemp_LimPT3_E], [C_SogliaTemp_TempPT3_E], [C_SogliaTemp_LimNTC_E], [C_SogliaTe"& _ 
                "mp_TempNTC_E], [C_SogliaTemp_LimEXT], [C_SogliaTemp_TempEXT], [C_DeltaTemp], [C_"& _ 
                "DeltaTemp_IndRif], [C_DeltaTemp_Isteresi], [C_DeltaTemp_SondaA], [C_DeltaTemp_So"& _ 
                "ndaB], [C_DeltaTemp_Diff], [C_DeltaTemp_Diff_Lim], [C_SogliaSgnAn], [C_SogliaSgn"& _ 
                "An_IndRif], [C_SogliaSgnAn_Isteresi], [C_SogliaSgnAn_In], [C_SogliaSgnAn_Val], ["& _ 
                "C_SogliaSgnAn_Val_Lim], [C_OutBririzo], [C_OutBririzo_Min], [C_OutBririzo_Max], "& _ 
                "[C_OutMod], [C_OutMod_IndRif], [C_OutMod_SondaA], [C_OutMod_SondaB], [C_OutMod_D"& _ 
                "eltaMin], [C_OutMod_DeltaMax], [C_OutMod_ModStart], [C_ValvMix], [C_ValvMix_Tipo"& _ 
                "Funz], [C_ValvMix_Delta], [C_ValvMix_Caldo_PuntoFissoRidotto], [C_ValvMix_Caldo_"& _ 
                "PuntoFissoComfort], [C_ValvMix_Caldo_CurvaClimatica], [C_ValvMix_Caldo_TempClimR"& _ 
                "idotto], [C_ValvMix_Caldo_TempClimComfort], [C_ValvMix_Caldo_LimMaxCalc], [C_Val"& _ 
                "vMix_Caldo_LimMinCalc], [C_ValvMix_Freddo_PuntoFissoRidotto], [C_ValvMix_Freddo_"& _ 
                "PuntoFissoComfort], [C_ValvMix_Freddo_CurvaClimatica], [C_ValvMix_Freddo_TempCli"& _ 
                "mRidotto], [C_ValvMix_Freddo_TempClimComfort], [C_ValvMix_Freddo_LimMaxCalc], [C"& _ 
                "_ValvMix_Freddo_LimMinCalc], [C_ValvMix_PeriodoCamp], [C_ValvMix_PidP], [C_ValvM"& _ 
                "ix_PidI], [C_ValvMix_PidD], [C_ValvMix_Corsa], [C_ValvMix_3pt], [C_ValvMix_Richi"& _ 
                "estaCaldaia], [C_OutPropInAn], [C_OutPropInAn_IndRif], [C_OutPropInAn_SondaA], ["& _ 
                "C_OutPropInAn_SondaB], [C_OutPropInAn_DeltaMin], [C_OutPropInAn_DeltaMax], [C_Ou"& _ 
                "tPropBririzo], [C_OutPropBririzo_IndMin], [C_OutPropBririzo_IndMax], [C_OutPropB"& _ 
                "ririzo_OutMin], [C_OutPropBririzo_OutMax], [C_Gen], [C_Gen_Isteresi_Tempo_Attiva"& _ 
                "zione], [C_Gen_Isteresi_Tempo_Disattivazione], [C_ValvMix_IndSondaRif] FROM [Tab"& _ 
                "UsciteGestioneImpianto] WHERE ([IndSlave1] = @p1) AND ([IndSlave2] = @p2)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT [IDMaster], [IndSlave1], [IndSlave2], [Out], [C_InputDGT], [C_InputDGT_0]"& _ 
                ", [C_InputDGT_n], [C_InputDGT_IndRif], [C_SogliaTemp], [C_SogliaTemp_IndRif], [C"& _ 
                "_SogliaTemp_Isteresi], [C_SogliaTemp_LimPT1], [C_SogliaTemp_TempPT1], [C_SogliaT"& _ 
                "emp_LimPT2], [C_SogliaTemp_TempPT2], [C_SogliaTemp_LimPT3], [C_SogliaTemp_TempPT"& _ 
                "3], [C_SogliaTemp_LimNTC], [C_SogliaTemp_TempNTC], [C_SogliaTemp_LimPT1_E], [C_S"& _ 
                "ogliaTemp_TempPT1_E], [C_SogliaTemp_LimPT2_E], [C_SogliaTemp_TempPT2_E], [C_Sogl"& _ 
                "iaTemp_LimPT3_E], [C_SogliaTemp_TempPT3_E], [C_SogliaTemp_LimNTC_E], [C_SogliaTe"& _ 
                "mp_TempNTC_E], [C_SogliaTemp_LimEXT], [C_SogliaTemp_TempEXT], [C_DeltaTemp], [C_"& _ 
                "DeltaTemp_IndRif], [C_DeltaTemp_Isteresi], [C_DeltaTemp_SondaA], [C_DeltaTemp_So"& _ 
                "ndaB], [C_DeltaTemp_Diff], [C_DeltaTemp_Diff_Lim], [C_SogliaSgnAn], [C_SogliaSgn"& _ 
                "An_IndRif], [C_SogliaSgnAn_Isteresi], [C_SogliaSgnAn_In], [C_SogliaSgnAn_Val], ["& _ 
                "C_SogliaSgnAn_Val_Lim], [C_OutBririzo], [C_OutBririzo_Min], [C_OutBririzo_Max], "& _ 
                "[C_OutMod], [C_OutMod_IndRif], [C_OutMod_SondaA], [C_OutMod_SondaB], [C_OutMod_D"& _ 
                "eltaMin], [C_OutMod_DeltaMax], [C_OutMod_ModStart], [C_ValvMix], [C_ValvMix_Tipo"& _ 
                "Funz], [C_ValvMix_Delta], [C_ValvMix_Caldo_PuntoFissoRidotto], [C_ValvMix_Caldo_"& _ 
                "PuntoFissoComfort], [C_ValvMix_Caldo_CurvaClimatica], [C_ValvMix_Caldo_TempClimR"& _ 
                "idotto], [C_ValvMix_Caldo_TempClimComfort], [C_ValvMix_Caldo_LimMaxCalc], [C_Val"& _ 
                "vMix_Caldo_LimMinCalc], [C_ValvMix_Freddo_PuntoFissoRidotto], [C_ValvMix_Freddo_"& _ 
                "PuntoFissoComfort], [C_ValvMix_Freddo_CurvaClimatica], [C_ValvMix_Freddo_TempCli"& _ 
                "mRidotto], [C_ValvMix_Freddo_TempClimComfort], [C_ValvMix_Freddo_LimMaxCalc], [C"& _ 
                "_ValvMix_Freddo_LimMinCalc], [C_ValvMix_PeriodoCamp], [C_ValvMix_PidP], [C_ValvM"& _ 
                "ix_PidI], [C_ValvMix_PidD], [C_ValvMix_Corsa], [C_ValvMix_3pt], [C_ValvMix_Richi"& _ 
                "estaCaldaia], [C_OutPropInAn], [C_OutPropInAn_IndRif], [C_OutPropInAn_SondaA], ["& _ 
                "C_OutPropInAn_SondaB], [C_OutPropInAn_DeltaMin], [C_OutPropInAn_DeltaMax], [C_Ou"& _ 
                "tPropBririzo], [C_OutPropBririzo_IndMin], [C_OutPropBririzo_IndMax], [C_OutPropB"& _ 
                "ririzo_OutMin], [C_OutPropBririzo_OutMax], [C_Gen], [C_Gen_Isteresi_Tempo_Attiva"& _ 
                "zione], [C_Gen_Isteresi_Tempo_Disattivazione], [C_ValvMix_IndSondaRif] FROM [Tab"& _ 
                "UsciteGestioneImpianto] ORDER BY [IndSlave1], [IndSlave2], [Out]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT [IDMaster], [IndSlave1], [IndSlave2], [Out], [C_InputDGT], [C_InputDGT_0]"& _ 
                ", [C_InputDGT_n], [C_InputDGT_IndRif], [C_SogliaTemp], [C_SogliaTemp_IndRif], [C"& _ 
                "_SogliaTemp_Isteresi], [C_SogliaTemp_LimPT1], [C_SogliaTemp_TempPT1], [C_SogliaT"& _ 
                "emp_LimPT2], [C_SogliaTemp_TempPT2], [C_SogliaTemp_LimPT3], [C_SogliaTemp_TempPT"& _ 
                "3], [C_SogliaTemp_LimNTC], [C_SogliaTemp_TempNTC], [C_SogliaTemp_LimPT1_E], [C_S"& _ 
                "ogliaTemp_TempPT1_E], [C_SogliaTemp_LimPT2_E], [C_SogliaTemp_TempPT2_E], [C_Sogl"& _ 
                "iaTemp_LimPT3_E], [C_SogliaTemp_TempPT3_E], [C_SogliaTemp_LimNTC_E], [C_SogliaTe"& _ 
                "mp_TempNTC_E], [C_SogliaTemp_LimEXT], [C_SogliaTemp_TempEXT], [C_DeltaTemp], [C_"& _ 
                "DeltaTemp_IndRif], [C_DeltaTemp_Isteresi], [C_DeltaTemp_SondaA], [C_DeltaTemp_So"& _ 
                "ndaB], [C_DeltaTemp_Diff], [C_DeltaTemp_Diff_Lim], [C_SogliaSgnAn], [C_SogliaSgn"& _ 
                "An_IndRif], [C_SogliaSgnAn_Isteresi], [C_SogliaSgnAn_In], [C_SogliaSgnAn_Val], ["& _ 
                "C_SogliaSgnAn_Val_Lim], [C_OutBririzo], [C_OutBririzo_Min], [C_OutBririzo_Max], "& _ 
                "[C_OutMod], [C_OutMod_IndRif], [C_OutMod_SondaA], [C_OutMod_SondaB], [C_OutMod_D"& _ 
                "eltaMin], [C_OutMod_DeltaMax], [C_OutMod_ModStart], [C_ValvMix], [C_ValvMix_Tipo"& _ 
                "Funz], [C_ValvMix_Delta], [C_ValvMix_Caldo_PuntoFissoRidotto], [C_ValvMix_Caldo_"& _ 
                "PuntoFissoComfort], [C_ValvMix_Caldo_CurvaClimatica], [C_ValvMix_Caldo_TempClimR"& _ 
                "idotto], [C_ValvMix_Caldo_TempClimComfort], [C_ValvMix_Caldo_LimMaxCalc], [C_Val"& _ 
                "vMix_Caldo_LimMinCalc], [C_ValvMix_Freddo_PuntoFissoRidotto], [C_ValvMix_Freddo_"& _ 
                "PuntoFissoComfort], [C_ValvMix_Freddo_CurvaClimatica], [C_ValvMix_Freddo_TempCli"& _ 
                "mRidotto], [C_ValvMix_Freddo_TempClimComfort], [C_ValvMix_Freddo_LimMaxCalc], [C"& _ 
                "_ValvMix_Freddo_LimMinCalc], [C_ValvMix_PeriodoCamp], [C_ValvMix_PidP], [C_ValvM"& _ 
                "ix_PidI], [C_ValvMix_PidD], [C_ValvMix_Corsa], [C_ValvMix_3pt], [C_ValvMix_Richi"& _ 
                "estaCaldaia], [C_OutPropInAn], [C_OutPropInAn_IndRif], [C_OutPropInAn_SondaA], ["& _ 
                "C_OutPropInAn_SondaB], [C_OutPropInAn_DeltaMin], [C_OutPropInAn_DeltaMax], [C_Ou"& _ 
                "tPropBririzo], [C_OutPropBririzo_IndMin], [C_OutPropBririzo_IndMax], [C_OutPropB"& _ 
                "ririzo_OutMin], [C_OutPropBririzo_OutMax], [C_Gen], [C_Gen_Isteresi_Tempo_Attiva"& _ 
                "zione], [C_Gen_Isteresi_Tempo_Disattivazione], [C_ValvMix_IndSondaRif] FROM [Tab"& _ 
                "UsciteGestioneImpianto] WHERE ([IndSlave1] = @p1) AND ([IndSlave2] = @p2) AND (["& _ 
                "Out] = @p3)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Out", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM [TabUsciteGestioneImpianto]"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "DELETE FROM [TabUsciteGestioneImpianto] WHERE ([IndSlave1] = @p1) AND ([IndSlave"& _ 
                "2] = @p2)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave2", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._commandCollection(5) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "DELETE FROM [TabUsciteGestioneImpianto] WHERE ([IndSlave1] = @p1)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IndSlave1", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._commandCollection(6) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE [TabUsciteGestioneImpianto] SET [IDMaster] = @p1"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IDMaster", Global.System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DatabaseDataSet.TabUsciteGestioneImpiantoDataTable, ByVal p1 As Short, ByVal p2 As Short) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1,Short)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2,Short)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal p1 As Short, ByVal p2 As Short) As DatabaseDataSet.TabUsciteGestioneImpiantoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1,Short)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2,Short)
            Dim dataTable As DatabaseDataSet.TabUsciteGestioneImpiantoDataTable = New DatabaseDataSet.TabUsciteGestioneImpiantoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillOrd(ByVal dataTable As DatabaseDataSet.TabUsciteGestioneImpiantoDataTable) As Integer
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
        Public Overloads Overridable Function GetDataOut(ByVal dataTable As DatabaseDataSet.TabUsciteGestioneImpiantoDataTable, ByVal p1 As Short, ByVal p2 As Short, ByVal p3 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1,Short)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2,Short)
            If (p3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("p3")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(p3,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DatabaseDataSet.TabUsciteGestioneImpiantoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DatabaseDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "TabUsciteGestioneImpianto")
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
        Public Overloads Overridable Function Delete(ByVal p1 As Short, ByVal p2 As Short, ByVal p3 As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(p1,Short)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(p2,Short)
            If (p3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("p3")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(p3,String)
            End If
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
        Public Overloads Overridable Function Insert(ByVal p1 As String, ByVal p2 As Short, ByVal p3 As Short, ByVal p4 As String, ByVal p5 As Global.System.Nullable(Of Byte), ByVal p6 As Global.System.Nullable(Of Byte), ByVal p7 As Global.System.Nullable(Of Byte), ByVal p8 As Global.System.Nullable(Of Byte), ByVal p9 As Global.System.Nullable(Of Byte), ByVal p10 As Global.System.Nullable(Of Byte), ByVal p11 As Global.System.Nullable(Of Byte), ByVal p12 As Global.System.Nullable(Of Byte), ByVal p13 As Global.System.Nullable(Of Short), ByVal p14 As Global.System.Nullable(Of Byte), ByVal p15 As Global.System.Nullable(Of Short), ByVal p16 As Global.System.Nullable(Of Byte), ByVal p17 As Global.System.Nullable(Of Short), ByVal p18 As Global.System.Nullable(Of Byte), ByVal p19 As Global.System.Nullable(Of Short), ByVal p20 As Global.System.Nullable(Of Byte), ByVal p21 As Global.System.Nullable(Of Short), ByVal p22 As Global.System.Nullable(Of Byte), ByVal p23 As Global.System.Nullable(Of Short), ByVal p24 As Global.System.Nullable(Of Byte), ByVal p25 As Global.System.Nullable(Of Short), ByVal p26 As Global.System.Nullable(Of Byte), ByVal p27 As Global.System.Nullable(Of Short), ByVal p28 As Global.System.Nullable(Of Byte), ByVal p29 As Global.System.Nullable(Of Short), ByVal p30 As Global.System.Nullable(Of Byte), ByVal p31 As Global.System.Nullable(Of Byte), ByVal p32 As Global.System.Nullable(Of Byte), ByVal p33 As Global.System.Nullable(Of Byte), ByVal p34 As Global.System.Nullable(Of Byte), ByVal p35 As Global.System.Nullable(Of Byte), ByVal p36 As Global.System.Nullable(Of Byte), ByVal p37 As Global.System.Nullable(Of Byte), ByVal p38 As Global.System.Nullable(Of Byte), ByVal p39 As Global.System.Nullable(Of Byte), ByVal p40 As Global.System.Nullable(Of Byte), ByVal p41 As Global.System.Nullable(Of Byte), ByVal p42 As Global.System.Nullable(Of Byte), ByVal p43 As Global.System.Nullable(Of Byte), ByVal p44 As Global.System.Nullable(Of Byte), ByVal p45 As Global.System.Nullable(Of Byte), ByVal p46 As Global.System.Nullable(Of Byte), ByVal p47 As Global.System.Nullable(Of Byte), ByVal p48 As Global.System.Nullable(Of Byte), ByVal p49 As Global.System.Nullable(Of Byte), ByVal p50 As Global.System.Nullable(Of Byte), ByVal p51 As Global.System.Nullable(Of Byte), ByVal p52 As Global.System.Nullable(Of Byte), ByVal p53 As Global.System.Nullable(Of Byte), ByVal p54 As Global.System.Nullable(Of Byte), ByVal p55 As Global.System.Nullable(Of Byte), ByVal p56 As Global.System.Nullable(Of Byte), ByVal p57 As Global.System.Nullable(Of Byte), ByVal p58 As String, ByVal p59 As Global.System.Nullable(Of Byte), ByVal p60 As Global.System.Nullable(Of Byte), ByVal p61 As Global.System.Nullable(Of Byte), ByVal p62 As Global.System.Nullable(Of Byte), ByVal p63 As Global.System.Nullable(Of Byte), ByVal p64 As Global.System.Nullable(Of Byte), ByVal p65 As String, ByVal p66 As Global.System.Nullable(Of Byte), ByVal p67 As Global.System.Nullable(Of Byte), ByVal p68 As Global.System.Nullable(Of Byte), ByVal p69 As Global.System.Nullable(Of Byte), ByVal p70 As Global.System.Nullable(Of Integer), ByVal p71 As Global.System.Nullable(Of Single), ByVal p72 As Global.System.Nullable(Of Single), ByVal p73 As Global.System.Nullable(Of Single), ByVal p74 As Global.System.Nullable(Of Integer), ByVal p75 As Global.System.Nullable(Of Single), ByVal p76 As String, ByVal p77 As Global.System.Nullable(Of Byte), ByVal p78 As Global.System.Nullable(Of Byte), ByVal p79 As Global.System.Nullable(Of Byte), ByVal p80 As Global.System.Nullable(Of Byte), ByVal p81 As Global.System.Nullable(Of Integer), ByVal p82 As Global.System.Nullable(Of Integer), ByVal p83 As Global.System.Nullable(Of Byte), ByVal p84 As Global.System.Nullable(Of Byte), ByVal p85 As Global.System.Nullable(Of Byte), ByVal p86 As Global.System.Nullable(Of Byte), ByVal p87 As Global.System.Nullable(Of Byte), ByVal p88 As Global.System.Nullable(Of Byte), ByVal p89 As Global.System.Nullable(Of Integer), ByVal p90 As Global.System.Nullable(Of Integer), ByVal p91 As Global.System.Nullable(Of Byte)) As Integer
            If (p1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2,Short)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(p3,Short)
            If (p4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("p4")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(p4,String)
            End If
            If (p5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(p5.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (p6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(p6.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (p7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(p7.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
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
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(p12.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (p13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(p13.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (p14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(p14.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (p15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(p15.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (p16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(p16.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (p17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(p17.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (p18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(p18.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (p19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(p19.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (p20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(p20.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (p21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(p21.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (p22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(p22.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (p23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(p23.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (p24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(p24.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (p25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(p25.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (p26.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(p26.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (p27.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(p27.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (p28.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(p28.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (p29.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(p29.Value,Short)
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
            If (p39.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(p39.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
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
            If (p45.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(p45.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (p46.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(p46.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (p47.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(p47.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (p48.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(p48.Value,Byte)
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
            If (p52.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(p52.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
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
            If (p58 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(p58,String)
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
            If (p65 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(p65,String)
            End If
            If (p66.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(p66.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (p67.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(p67.Value,Byte)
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
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(p70.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (p71.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(p71.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (p72.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(p72.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (p73.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(p73.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (p74.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(p74.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (p75.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(p75.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (p76 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(p76,String)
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
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(p81.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (p82.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(p82.Value,Integer)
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
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(p86.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (p87.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(p87.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (p88.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(p88.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (p89.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(p89.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (p90.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(p90.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (p91.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(p91.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal p1 As String, ByVal p2 As Short, ByVal p3 As Short, ByVal p4 As String, ByVal p5 As Global.System.Nullable(Of Byte), ByVal p6 As Global.System.Nullable(Of Byte), ByVal p7 As Global.System.Nullable(Of Byte), ByVal p8 As Global.System.Nullable(Of Byte), ByVal p9 As Global.System.Nullable(Of Byte), ByVal p10 As Global.System.Nullable(Of Byte), ByVal p11 As Global.System.Nullable(Of Byte), ByVal p12 As Global.System.Nullable(Of Byte), ByVal p13 As Global.System.Nullable(Of Short), ByVal p14 As Global.System.Nullable(Of Byte), ByVal p15 As Global.System.Nullable(Of Short), ByVal p16 As Global.System.Nullable(Of Byte), ByVal p17 As Global.System.Nullable(Of Short), ByVal p18 As Global.System.Nullable(Of Byte), ByVal p19 As Global.System.Nullable(Of Short), ByVal p20 As Global.System.Nullable(Of Byte), ByVal p21 As Global.System.Nullable(Of Short), ByVal p22 As Global.System.Nullable(Of Byte), ByVal p23 As Global.System.Nullable(Of Short), ByVal p24 As Global.System.Nullable(Of Byte), ByVal p25 As Global.System.Nullable(Of Short), ByVal p26 As Global.System.Nullable(Of Byte), ByVal p27 As Global.System.Nullable(Of Short), ByVal p28 As Global.System.Nullable(Of Byte), ByVal p29 As Global.System.Nullable(Of Short), ByVal p30 As Global.System.Nullable(Of Byte), ByVal p31 As Global.System.Nullable(Of Byte), ByVal p32 As Global.System.Nullable(Of Byte), ByVal p33 As Global.System.Nullable(Of Byte), ByVal p34 As Global.System.Nullable(Of Byte), ByVal p35 As Global.System.Nullable(Of Byte), ByVal p36 As Global.System.Nullable(Of Byte), ByVal p37 As Global.System.Nullable(Of Byte), ByVal p38 As Global.System.Nullable(Of Byte), ByVal p39 As Global.System.Nullable(Of Byte), ByVal p40 As Global.System.Nullable(Of Byte), ByVal p41 As Global.System.Nullable(Of Byte), ByVal p42 As Global.System.Nullable(Of Byte), ByVal p43 As Global.System.Nullable(Of Byte), ByVal p44 As Global.System.Nullable(Of Byte), ByVal p45 As Global.System.Nullable(Of Byte), ByVal p46 As Global.System.Nullable(Of Byte), ByVal p47 As Global.System.Nullable(Of Byte), ByVal p48 As Global.System.Nullable(Of Byte), ByVal p49 As Global.System.Nullable(Of Byte), ByVal p50 As Global.System.Nullable(Of Byte), ByVal p51 As Global.System.Nullable(Of Byte), ByVal p52 As Global.System.Nullable(Of Byte), ByVal p53 As Global.System.Nullable(Of Byte), ByVal p54 As Global.System.Nullable(Of Byte), ByVal p55 As Global.System.Nullable(Of Byte), ByVal p56 As Global.System.Nullable(Of Byte), ByVal p57 As Global.System.Nullable(Of Byte), ByVal p58 As String, ByVal p59 As Global.System.Nullable(Of Byte), ByVal p60 As Global.System.Nullable(Of Byte), ByVal p61 As Global.System.Nullable(Of Byte), ByVal p62 As Global.System.Nullable(Of Byte), ByVal p63 As Global.System.Nullable(Of Byte), ByVal p64 As Global.System.Nullable(Of Byte), ByVal p65 As String, ByVal p66 As Global.System.Nullable(Of Byte), ByVal p67 As Global.System.Nullable(Of Byte), ByVal p68 As Global.System.Nullable(Of Byte), ByVal p69 As Global.System.Nullable(Of Byte), ByVal p70 As Global.System.Nullable(Of Integer), ByVal p71 As Global.System.Nullable(Of Single), ByVal p72 As Global.System.Nullable(Of Single), ByVal p73 As Global.System.Nullable(Of Single), ByVal p74 As Global.System.Nullable(Of Integer), ByVal p75 As Global.System.Nullable(Of Single), ByVal p76 As String, ByVal p77 As Global.System.Nullable(Of Byte), ByVal p78 As Global.System.Nullable(Of Byte), ByVal p79 As Global.System.Nullable(Of Byte), ByVal p80 As Global.System.Nullable(Of Byte), ByVal p81 As Global.System.Nullable(Of Integer), ByVal p82 As Global.System.Nullable(Of Integer), ByVal p83 As Global.System.Nullable(Of Byte), ByVal p84 As Global.System.Nullable(Of Byte), ByVal p85 As Global.System.Nullable(Of Byte), ByVal p86 As Global.System.Nullable(Of Byte), ByVal p87 As Global.System.Nullable(Of Byte), ByVal p88 As Global.System.Nullable(Of Byte), ByVal p89 As Global.System.Nullable(Of Integer), ByVal p90 As Global.System.Nullable(Of Integer), ByVal p91 As Global.System.Nullable(Of Byte), ByVal p92 As Short, ByVal p93 As Short, ByVal p94 As String) As Integer
            If (p1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(p1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(p2,Short)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(p3,Short)
            If (p4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("p4")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(p4,String)
            End If
            If (p5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(p5.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (p6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(p6.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (p7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(p7.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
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
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(p12.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (p13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(p13.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (p14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(p14.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (p15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(p15.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (p16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(p16.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (p17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(p17.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (p18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(p18.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (p19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(p19.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (p20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(p20.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (p21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(p21.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (p22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(p22.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (p23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(p23.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (p24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(p24.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (p25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(p25.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (p26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(p26.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (p27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(p27.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (p28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(p28.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (p29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(p29.Value,Short)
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
            If (p39.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(p39.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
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
            If (p45.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(p45.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (p46.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(p46.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (p47.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(p47.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (p48.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(p48.Value,Byte)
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
            If (p52.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(p52.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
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
            If (p58 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(p58,String)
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
            If (p65 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(p65,String)
            End If
            If (p66.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(p66.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (p67.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(p67.Value,Byte)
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
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(p70.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (p71.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(p71.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (p72.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(p72.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (p73.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(p73.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (p74.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(p74.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (p75.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(p75.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (p76 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(p76,String)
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
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(p81.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (p82.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(p82.Value,Integer)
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
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(p86.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (p87.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(p87.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (p88.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(p88.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (p89.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(p89.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (p90.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(p90.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (p91.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(p91.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(p92,Short)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(p93,Short)
            If (p94 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("p94")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(p94,String)
            End If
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
        Public Overloads Overridable Function Update(ByVal p1 As String, ByVal p5 As Global.System.Nullable(Of Byte), ByVal p6 As Global.System.Nullable(Of Byte), ByVal p7 As Global.System.Nullable(Of Byte), ByVal p8 As Global.System.Nullable(Of Byte), ByVal p9 As Global.System.Nullable(Of Byte), ByVal p10 As Global.System.Nullable(Of Byte), ByVal p11 As Global.System.Nullable(Of Byte), ByVal p12 As Global.System.Nullable(Of Byte), ByVal p13 As Global.System.Nullable(Of Short), ByVal p14 As Global.System.Nullable(Of Byte), ByVal p15 As Global.System.Nullable(Of Short), ByVal p16 As Global.System.Nullable(Of Byte), ByVal p17 As Global.System.Nullable(Of Short), ByVal p18 As Global.System.Nullable(Of Byte), ByVal p19 As Global.System.Nullable(Of Short), ByVal p20 As Global.System.Nullable(Of Byte), ByVal p21 As Global.System.Nullable(Of Short), ByVal p22 As Global.System.Nullable(Of Byte), ByVal p23 As Global.System.Nullable(Of Short), ByVal p24 As Global.System.Nullable(Of Byte), ByVal p25 As Global.System.Nullable(Of Short), ByVal p26 As Global.System.Nullable(Of Byte), ByVal p27 As Global.System.Nullable(Of Short), ByVal p28 As Global.System.Nullable(Of Byte), ByVal p29 As Global.System.Nullable(Of Short), ByVal p30 As Global.System.Nullable(Of Byte), ByVal p31 As Global.System.Nullable(Of Byte), ByVal p32 As Global.System.Nullable(Of Byte), ByVal p33 As Global.System.Nullable(Of Byte), ByVal p34 As Global.System.Nullable(Of Byte), ByVal p35 As Global.System.Nullable(Of Byte), ByVal p36 As Global.System.Nullable(Of Byte), ByVal p37 As Global.System.Nullable(Of Byte), ByVal p38 As Global.System.Nullable(Of Byte), ByVal p39 As Global.System.Nullable(Of Byte), ByVal p40 As Global.System.Nullable(Of Byte), ByVal p41 As Global.System.Nullable(Of Byte), ByVal p42 As Global.System.Nullable(Of Byte), ByVal p43 As Global.System.Nullable(Of Byte), ByVal p44 As Global.System.Nullable(Of Byte), ByVal p45 As Global.System.Nullable(Of Byte), ByVal p46 As Global.System.Nullable(Of Byte), ByVal p47 As Global.System.Nullable(Of Byte), ByVal p48 As Global.System.Nullable(Of Byte), ByVal p49 As Global.System.Nullable(Of Byte), ByVal p50 As Global.System.Nullable(Of Byte), ByVal p51 As Global.System.Nullable(Of Byte), ByVal p52 As Global.System.Nullable(Of Byte), ByVal p53 As Global.System.Nullable(Of Byte), ByVal p54 As Global.System.Nullable(Of Byte), ByVal p55 As Global.System.Nullable(Of Byte), ByVal p56 As Global.System.Nullable(Of Byte), ByVal p57 As Global.System.Nullable(Of Byte), ByVal p58 As String, ByVal p59 As Global.System.Nullable(Of Byte), ByVal p60 As Global.System.Nullable(Of Byte), ByVal p61 As Global.System.Nullable(Of Byte), ByVal p62 As Global.System.Nullable(Of Byte), ByVal p63 As Global.System.Nullable(Of Byte), ByVal p64 As Global.System.Nullable(Of Byte), ByVal p65 As String, ByVal p66 As Global.System.Nullable(Of Byte), ByVal p67 As Global.System.Nullable(Of Byte), ByVal p68 As Global.System.Nullable(Of Byte), ByVal p69 As Global.System.Nullable(Of Byte), ByVal p70 As Global.System.Nullable(Of Integer), ByVal p71 As Global.System.Nullable(Of Single), ByVal p72 As Global.System.Nullable(Of Single), ByVal p73 As Global.System.Nullable(Of Single), ByVal p74 As Global.System.Nullable(Of Integer), ByVal p75 As Global.System.Nullable(Of Single), ByVal p76 As String, ByVal p77 As Global.System.Nullable(Of Byte), ByVal p78 As Global.System.Nullable(Of Byte), ByVal p79 As Global.System.Nullable(Of Byte), ByVal p80 As Global.System.Nullable(Of Byte), ByVal p81 As Global.System.Nullable(Of Integer), ByVal p82 As Global.System.Nullable(Of Integer), ByVal p83 As Global.System.Nullable(Of Byte), ByVal p84 As Global.System.Nullable(Of Byte), ByVal p85 As Global.System.Nullable(Of Byte), ByVal p86 As Global.System.Nullable(Of Byte), ByVal p87 As Global.System.Nullable(Of Byte), ByVal p88 As Global.System.Nullable(Of Byte), ByVal p89 As Global.System.Nullable(Of Integer), ByVal p90 As Global.System.Nullable(Of Integer), ByVal p91 As Global.System.Nullable(Of Byte), ByVal p92 As Short, ByVal p93 As Short, ByVal p94 As String) As Integer
            Return Me.Update(p1, p92, p93, p94, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15, p16, p17, p18, p19, p20, p21, p22, p23, p24, p25, p26, p27, p28, p29, p30, p31, p32, p33, p34, p35, p36, p37, p38, p39, p40, p41, p42, p43, p44, p45, p46, p47, p48, p49, p50, p51, p52, p53, p54, p55, p56, p57, p58, p59, p60, p61, p62, p63, p64, p65, p66, p67, p68, p69, p70, p71, p72, p73, p74, p75, p76, p77, p78, p79, p80, p81, p82, p83, p84, p85, p86, p87, p88, p89, p90, p91, p92, p93, p94)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteAll() As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(3)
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
        Public Overloads Overridable Function DeleteInd(ByVal p1 As Short, ByVal p2 As Short) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(p1,Short)
            command.Parameters(1).Value = CType(p2,Short)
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
        Public Overloads Overridable Function DeleteLiv(ByVal p1 As Short) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(5)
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
        Public Overloads Overridable Function UpdateIDMaster(ByVal p1 As String) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(6)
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
    End Class
    
End Namespace
