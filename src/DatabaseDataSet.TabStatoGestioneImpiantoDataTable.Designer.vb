Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabCaldaiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabCaldaiaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabCaldaiaRow() As TabCaldaiaRow
            Return CType(Me.NewRow,TabCaldaiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabCaldaiaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabCaldaiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TabCaldaiaRowChanged(Me, New TabCaldaiaRowChangeEvent(CType(e.Row,TabCaldaiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TabCaldaiaRowChanging(Me, New TabCaldaiaRowChangeEvent(CType(e.Row,TabCaldaiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TabCaldaiaRowDeleted(Me, New TabCaldaiaRowChangeEvent(CType(e.Row,TabCaldaiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TabCaldaiaRowDeleting(Me, New TabCaldaiaRowChangeEvent(CType(e.Row,TabCaldaiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabCaldaiaRow(ByVal row As TabCaldaiaRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "TabCaldaiaDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TabStatoGestioneImpiantoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabStatoGestioneImpiantoRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnIndSlave1 As Global.System.Data.DataColumn
        
        Private columnIndSlave2 As Global.System.Data.DataColumn
        
        Private columnDataOra As Global.System.Data.DataColumn
        
        Private columnMatricola As Global.System.Data.DataColumn
        
        Private columnLocazione As Global.System.Data.DataColumn
        
        Private columnRevFW As Global.System.Data.DataColumn
        
        Private columnContatoreConfig As Global.System.Data.DataColumn
        
        Private columnLingua As Global.System.Data.DataColumn
        
        Private columnSondaExt As Global.System.Data.DataColumn
        
        Private columnImpostazioneIngressi As Global.System.Data.DataColumn
        
        Private columnValore_0V As Global.System.Data.DataColumn
        
        Private columnValore_10V As Global.System.Data.DataColumn
        
        Private columnValore_4mA As Global.System.Data.DataColumn
        
        Private columnValore_20mA As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT1_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT1_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT2_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT2_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT3_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT3_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_NTC_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_NTC_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_0_10V_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_0_10V_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_4_20mA_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_4_20mA_max As Global.System.Data.DataColumn
        
        Private columnAbilitazSMS_Alm As Global.System.Data.DataColumn
        
        Private columnDescrizioneInPT1 As Global.System.Data.DataColumn
        
        Private columnDescrizioneInPT2 As Global.System.Data.DataColumn
        
        Private columnDescrizioneInPT3 As Global.System.Data.DataColumn
        
        Private columnDescrizioneInNTC As Global.System.Data.DataColumn
        
        Private columnDescrizioneIn0_10V As Global.System.Data.DataColumn
        
        Private columnDescrizioneIn4_20mA As Global.System.Data.DataColumn
        
        Private columnUM_PT1 As Global.System.Data.DataColumn
        
        Private columnUM_PT2 As Global.System.Data.DataColumn
        
        Private columnUM_PT3 As Global.System.Data.DataColumn
        
        Private columnUM_NTC As Global.System.Data.DataColumn
        
        Private columnUM_0_10V As Global.System.Data.DataColumn
        
        Private columnUM_4_20mA As Global.System.Data.DataColumn
        
        Private columnDescrizioneOutP1 As Global.System.Data.DataColumn
        
        Private columnDescrizioneOutP2 As Global.System.Data.DataColumn
        
        Private columnDescrizioneOutPM As Global.System.Data.DataColumn
        
        Private columnDescrizioneOutV1 As Global.System.Data.DataColumn
        
        Private columnDescrizioneOutV2 As Global.System.Data.DataColumn
        
        Private columnDescrizioneOut0_10V As Global.System.Data.DataColumn
        
        Private columnDescrizioneOut4_20mA As Global.System.Data.DataColumn
        
        Private columnStato_In_PT1_DGT1 As Global.System.Data.DataColumn
        
        Private columnStato_In_PT2_DGT2 As Global.System.Data.DataColumn
        
        Private columnStato_In_PT3_DGT3 As Global.System.Data.DataColumn
        
        Private columnStato_In_NTC_DGT4 As Global.System.Data.DataColumn
        
        Private columnStato_In_0_10V_DGT5 As Global.System.Data.DataColumn
        
        Private columnStato_In_4_20mA As Global.System.Data.DataColumn
        
        Private columnStato_Out_P1 As Global.System.Data.DataColumn
        
        Private columnStato_Out_P2 As Global.System.Data.DataColumn
        
        Private columnStato_Out_PM As Global.System.Data.DataColumn
        
        Private columnStato_Out_V1 As Global.System.Data.DataColumn
        
        Private columnStato_Out_V2 As Global.System.Data.DataColumn
        
        Private columnStato_Out_0_10V As Global.System.Data.DataColumn
        
        Private columnStato_Out_4_20mA As Global.System.Data.DataColumn
        
        Private columnTemperatura_Esterna As Global.System.Data.DataColumn
        
        Private columnTipoFunzionamento As Global.System.Data.DataColumn
        
        Private columnContatoreTempoAttivazione_P1 As Global.System.Data.DataColumn
        
        Private columnContatoreTempoAttivazione_P2 As Global.System.Data.DataColumn
        
        Private columnContatoreTempoAttivazione_PM As Global.System.Data.DataColumn
        
        Private columnContatoreTempoAttivazione_V1 As Global.System.Data.DataColumn
        
        Private columnContatoreTempoAttivazione_V2 As Global.System.Data.DataColumn
        
        Private columnOffsetNTC As Global.System.Data.DataColumn
        
        Private columnOffsetPT1 As Global.System.Data.DataColumn
        
        Private columnOffsetPT2 As Global.System.Data.DataColumn
        
        Private columnOffsetPT3 As Global.System.Data.DataColumn
        
        Private columnForzatureAttive As Global.System.Data.DataColumn
        
        Private columnSetPoint_V1 As Global.System.Data.DataColumn
        
        Private columnSetPoint_V2 As Global.System.Data.DataColumn
        
        Private columnSetPoint_0_10V As Global.System.Data.DataColumn
        
        Private columnSetPoint_4_20mA As Global.System.Data.DataColumn
        
        Private columnRegistrazione As Global.System.Data.DataColumn
        
        Private columnInt_Registrazione As Global.System.Data.DataColumn
        
        Private columnTempAtt_V1 As Global.System.Data.DataColumn
        
        Private columnTempAtt_V2 As Global.System.Data.DataColumn
        
        Private columnTempAtt_0_10V As Global.System.Data.DataColumn
        
        Private columnTempAtt_4_20mA As Global.System.Data.DataColumn
        
        Private columnAllarmi As Global.System.Data.DataColumn
        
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
        
        Private columnAlm_FlagVari_4_20mA As Global.System.Data.DataColumn
        
        Private columnAlm_InDgt_4_20mA As Global.System.Data.DataColumn
        
        Private columnAlm_Ritardo_4_20mA As Global.System.Data.DataColumn
        
        Private columnTipoLettura As Global.System.Data.DataColumn
        
        Private columnProgrammaOrario As Global.System.Data.DataColumn
        
        Private columnImpostazProgOraria As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabStatoGestioneImpianto"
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
        Public ReadOnly Property DataOraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataOra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MatricolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatricola
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RevFWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevFW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreConfigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreConfig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinguaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLingua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SondaExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSondaExt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpostazioneIngressiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpostazioneIngressi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valore_0VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValore_0V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valore_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValore_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valore_4mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValore_4mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valore_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValore_20mA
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
        Public ReadOnly Property Soglia_Alm_0_10V_minColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_0_10V_min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_0_10V_maxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_0_10V_max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_4_20mA_minColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_4_20mA_min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Soglia_Alm_4_20mA_maxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoglia_Alm_4_20mA_max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AbilitazSMS_AlmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbilitazSMS_Alm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneInPT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneInPT1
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
        Public ReadOnly Property DescrizioneInNTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneInNTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneIn0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneIn0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneIn4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneIn4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UM_PT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM_PT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UM_PT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM_PT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UM_PT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM_PT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UM_NTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM_NTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UM_0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM_0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UM_4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM_4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneOutP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneOutP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneOutP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneOutP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneOutPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneOutPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneOutV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneOutV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneOutV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneOutV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneOut0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneOut0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneOut4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneOut4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_In_PT1_DGT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_In_PT1_DGT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_In_PT2_DGT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_In_PT2_DGT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_In_PT3_DGT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_In_PT3_DGT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_In_NTC_DGT4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_In_NTC_DGT4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_In_0_10V_DGT5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_In_0_10V_DGT5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_In_4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_In_4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_Out_P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_Out_P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_Out_P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_Out_P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_Out_PMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_Out_PM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_Out_V1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_Out_V1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_Out_V2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_Out_V2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_Out_0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_Out_0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_Out_4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_Out_4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperatura_EsternaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura_Esterna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoFunzionamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoFunzionamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreTempoAttivazione_P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreTempoAttivazione_P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreTempoAttivazione_P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreTempoAttivazione_P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreTempoAttivazione_PMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreTempoAttivazione_PM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreTempoAttivazione_V1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreTempoAttivazione_V1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreTempoAttivazione_V2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreTempoAttivazione_V2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffsetNTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffsetNTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffsetPT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffsetPT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffsetPT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffsetPT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffsetPT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffsetPT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForzatureAttiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForzatureAttive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetPoint_V1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetPoint_V1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetPoint_V2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetPoint_V2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetPoint_0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetPoint_0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetPoint_4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetPoint_4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegistrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Int_RegistrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInt_Registrazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAtt_V1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAtt_V1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAtt_V2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAtt_V2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAtt_0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAtt_0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAtt_4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAtt_4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllarmiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllarmi
            End Get
        End Property
        
        Public Event TabStatoGestioneImpiantoRowChanging As TabStatoGestioneImpiantoRowChangeEventHandler
        
        Public Event TabStatoGestioneImpiantoRowChanged As TabStatoGestioneImpiantoRowChangeEventHandler
        
        Public Event TabStatoGestioneImpiantoRowDeleting As TabStatoGestioneImpiantoRowChangeEventHandler
        
        Public Event TabStatoGestioneImpiantoRowDeleted As TabStatoGestioneImpiantoRowChangeEventHandler
        
    End Class
    
End Class
