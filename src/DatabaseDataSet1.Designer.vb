Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabStatoGestioneImpiantoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabStatoGestioneImpiantoRow)
        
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
            attribute2.FixedValue = "TabStatoGestioneImpiantoDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabUsciteGestioneImpiantoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabUsciteGestioneImpiantoRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnIndSlave1 As Global.System.Data.DataColumn
        
        Private columnIndSlave2 As Global.System.Data.DataColumn
        
        Private columnOut As Global.System.Data.DataColumn
        
        Private columnC_InputDGT As Global.System.Data.DataColumn
        
        Private columnC_InputDGT_0 As Global.System.Data.DataColumn
        
        Private columnC_InputDGT_n As Global.System.Data.DataColumn
        
        Private columnC_InputDGT_IndRif As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_IndRif As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_Isteresi As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_LimPT1 As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_TempPT1 As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_LimPT2 As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_TempPT2 As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_LimPT3 As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_TempPT3 As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_LimNTC As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_TempNTC As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_LimPT1_E As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_TempPT1_E As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_LimPT2_E As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_TempPT2_E As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_LimPT3_E As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_TempPT3_E As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_LimNTC_E As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_TempNTC_E As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_LimEXT As Global.System.Data.DataColumn
        
        Private columnC_SogliaTemp_TempEXT As Global.System.Data.DataColumn
        
        Private columnC_DeltaTemp As Global.System.Data.DataColumn
        
        Private columnC_DeltaTemp_IndRif As Global.System.Data.DataColumn
        
        Private columnC_DeltaTemp_Isteresi As Global.System.Data.DataColumn
        
        Private columnC_DeltaTemp_SondaA As Global.System.Data.DataColumn
        
        Private columnC_DeltaTemp_SondaB As Global.System.Data.DataColumn
        
        Private columnC_DeltaTemp_Diff As Global.System.Data.DataColumn
        
        Private columnC_DeltaTemp_Diff_Lim As Global.System.Data.DataColumn
        
        Private columnC_SogliaSgnAn As Global.System.Data.DataColumn
        
        Private columnC_SogliaSgnAn_IndRif As Global.System.Data.DataColumn
        
        Private columnC_SogliaSgnAn_Isteresi As Global.System.Data.DataColumn
        
        Private columnC_SogliaSgnAn_In As Global.System.Data.DataColumn
        
        Private columnC_SogliaSgnAn_Val As Global.System.Data.DataColumn
        
        Private columnC_SogliaSgnAn_Val_Lim As Global.System.Data.DataColumn
        
        Private columnC_OutBririzo As Global.System.Data.DataColumn
        
        Private columnC_OutBririzo_Min As Global.System.Data.DataColumn
        
        Private columnC_OutBririzo_Max As Global.System.Data.DataColumn
        
        Private columnC_OutMod As Global.System.Data.DataColumn
        
        Private columnC_OutMod_IndRif As Global.System.Data.DataColumn
        
        Private columnC_OutMod_SondaA As Global.System.Data.DataColumn
        
        Private columnC_OutMod_SondaB As Global.System.Data.DataColumn
        
        Private columnC_OutMod_DeltaMin As Global.System.Data.DataColumn
        
        Private columnC_OutMod_DeltaMax As Global.System.Data.DataColumn
        
        Private columnC_OutMod_ModStart As Global.System.Data.DataColumn
        
        Private columnC_ValvMix As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_TipoFunz As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Delta As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Caldo_PuntoFissoRidotto As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Caldo_PuntoFissoComfort As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Caldo_CurvaClimatica As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Caldo_TempClimRidotto As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Caldo_TempClimComfort As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Caldo_LimMaxCalc As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Caldo_LimMinCalc As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Freddo_PuntoFissoRidotto As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Freddo_PuntoFissoComfort As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Freddo_CurvaClimatica As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Freddo_TempClimRidotto As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Freddo_TempClimComfort As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Freddo_LimMaxCalc As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Freddo_LimMinCalc As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_PeriodoCamp As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_PidP As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_PidI As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_PidD As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_Corsa As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_3pt As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_RichiestaCaldaia As Global.System.Data.DataColumn
        
        Private columnC_OutPropInAn As Global.System.Data.DataColumn
        
        Private columnC_OutPropInAn_IndRif As Global.System.Data.DataColumn
        
        Private columnC_OutPropInAn_SondaA As Global.System.Data.DataColumn
        
        Private columnC_OutPropInAn_SondaB As Global.System.Data.DataColumn
        
        Private columnC_OutPropInAn_DeltaMin As Global.System.Data.DataColumn
        
        Private columnC_OutPropInAn_DeltaMax As Global.System.Data.DataColumn
        
        Private columnC_OutPropBririzo As Global.System.Data.DataColumn
        
        Private columnC_OutPropBririzo_IndMin As Global.System.Data.DataColumn
        
        Private columnC_OutPropBririzo_IndMax As Global.System.Data.DataColumn
        
        Private columnC_OutPropBririzo_OutMin As Global.System.Data.DataColumn
        
        Private columnC_OutPropBririzo_OutMax As Global.System.Data.DataColumn
        
        Private columnC_Gen As Global.System.Data.DataColumn
        
        Private columnC_Gen_Isteresi_Tempo_Attivazione As Global.System.Data.DataColumn
        
        Private columnC_Gen_Isteresi_Tempo_Disattivazione As Global.System.Data.DataColumn
        
        Private columnC_ValvMix_IndSondaRif As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabUsciteGestioneImpianto"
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
        Public ReadOnly Property OutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_InputDGTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_InputDGT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_InputDGT_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_InputDGT_0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_InputDGT_nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_InputDGT_n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_InputDGT_IndRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_InputDGT_IndRif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_IndRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_IndRif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_IsteresiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_Isteresi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_LimPT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_LimPT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_TempPT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_TempPT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_LimPT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_LimPT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_TempPT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_TempPT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_LimPT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_LimPT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_TempPT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_TempPT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_LimNTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_LimNTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_TempNTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_TempNTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_LimPT1_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_LimPT1_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_TempPT1_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_TempPT1_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_LimPT2_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_LimPT2_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_TempPT2_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_TempPT2_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_LimPT3_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_LimPT3_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_TempPT3_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_TempPT3_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_LimNTC_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_LimNTC_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_TempNTC_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_TempNTC_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_LimEXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_LimEXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaTemp_TempEXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaTemp_TempEXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_DeltaTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_DeltaTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_DeltaTemp_IndRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_DeltaTemp_IndRif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_DeltaTemp_IsteresiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_DeltaTemp_Isteresi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_DeltaTemp_SondaAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_DeltaTemp_SondaA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_DeltaTemp_SondaBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_DeltaTemp_SondaB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_DeltaTemp_DiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_DeltaTemp_Diff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_DeltaTemp_Diff_LimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_DeltaTemp_Diff_Lim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaSgnAnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaSgnAn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaSgnAn_IndRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaSgnAn_IndRif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaSgnAn_IsteresiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaSgnAn_Isteresi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaSgnAn_InColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaSgnAn_In
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaSgnAn_ValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaSgnAn_Val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SogliaSgnAn_Val_LimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SogliaSgnAn_Val_Lim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutBririzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutBririzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutBririzo_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutBririzo_Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutBririzo_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutBririzo_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutMod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutMod_IndRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutMod_IndRif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutMod_SondaAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutMod_SondaA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutMod_SondaBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutMod_SondaB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutMod_DeltaMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutMod_DeltaMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutMod_DeltaMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutMod_DeltaMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutMod_ModStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutMod_ModStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_TipoFunzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_TipoFunz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_DeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Delta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Caldo_PuntoFissoRidottoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Caldo_PuntoFissoRidotto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Caldo_PuntoFissoComfortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Caldo_PuntoFissoComfort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Caldo_CurvaClimaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Caldo_CurvaClimatica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Caldo_TempClimRidottoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Caldo_TempClimRidotto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Caldo_TempClimComfortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Caldo_TempClimComfort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Caldo_LimMaxCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Caldo_LimMaxCalc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Caldo_LimMinCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Caldo_LimMinCalc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Freddo_PuntoFissoRidottoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Freddo_PuntoFissoRidotto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Freddo_PuntoFissoComfortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Freddo_PuntoFissoComfort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Freddo_CurvaClimaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Freddo_CurvaClimatica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Freddo_TempClimRidottoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Freddo_TempClimRidotto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Freddo_TempClimComfortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Freddo_TempClimComfort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Freddo_LimMaxCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Freddo_LimMaxCalc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_Freddo_LimMinCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Freddo_LimMinCalc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_PeriodoCampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_PeriodoCamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_PidPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_PidP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_PidIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_PidI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_PidDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_PidD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_CorsaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_Corsa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_3ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_3pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ValvMix_RichiestaCaldaiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValvMix_RichiestaCaldaia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutPropInAnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutPropInAn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutPropInAn_IndRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutPropInAn_IndRif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutPropInAn_SondaAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutPropInAn_SondaA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutPropInAn_SondaBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutPropInAn_SondaB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutPropInAn_DeltaMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutPropInAn_DeltaMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutPropInAn_DeltaMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutPropInAn_DeltaMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutPropBririzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutPropBririzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutPropBririzo_IndMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutPropBririzo_IndMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutPropBririzo_IndMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutPropBririzo_IndMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutPropBririzo_OutMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutPropBririzo_OutMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OutPropBririzo_OutMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OutPropBririzo_OutMax
            End Get
        End Property
        
        Public Event TabUsciteGestioneImpiantoRowChanging As TabUsciteGestioneImpiantoRowChangeEventHandler
        
        Public Event TabUsciteGestioneImpiantoRowChanged As TabUsciteGestioneImpiantoRowChangeEventHandler
        
        Public Event TabUsciteGestioneImpiantoRowDeleting As TabUsciteGestioneImpiantoRowChangeEventHandler
        
        Public Event TabUsciteGestioneImpiantoRowDeleted As TabUsciteGestioneImpiantoRowChangeEventHandler
    End Class
    
End Class
