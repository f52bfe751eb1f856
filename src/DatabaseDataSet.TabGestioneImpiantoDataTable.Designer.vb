Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabChiamateDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabChiamateRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnDataOra = MyBase.Columns("DataOra")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnDurata = MyBase.Columns("Durata")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnSlave = MyBase.Columns("Slave")
            Me.columnExtra = MyBase.Columns("Extra")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnDataOra = New Global.System.Data.DataColumn("DataOra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOra)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnDurata = New Global.System.Data.DataColumn("Durata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurata)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnSlave = New Global.System.Data.DataColumn("Slave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlave)
            Me.columnExtra = New Global.System.Data.DataColumn("Extra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDataOra}, true))
            Me.columnIDMaster.MaxLength = 100
            Me.columnDataOra.AllowDBNull = false
            Me.columnDataOra.Unique = true
            Me.columnSlave.MaxLength = 1000
            Me.columnExtra.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabChiamateRow() As TabChiamateRow
            Return CType(Me.NewRow,TabChiamateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabChiamateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabChiamateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabChiamateRowChangedEvent) Is Nothing) Then
                RaiseEvent TabChiamateRowChanged(Me, New TabChiamateRowChangeEvent(CType(e.Row,TabChiamateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabChiamateRowChangingEvent) Is Nothing) Then
                RaiseEvent TabChiamateRowChanging(Me, New TabChiamateRowChangeEvent(CType(e.Row,TabChiamateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabChiamateRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabChiamateRowDeleted(Me, New TabChiamateRowChangeEvent(CType(e.Row,TabChiamateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabChiamateRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabChiamateRowDeleting(Me, New TabChiamateRowChangeEvent(CType(e.Row,TabChiamateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabChiamateRow(ByVal row As TabChiamateRow)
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
            attribute2.FixedValue = "TabChiamateDataTable"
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
    Partial Public Class TabGestioneImpiantoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabGestioneImpiantoRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnIndSlave1 As Global.System.Data.DataColumn
        
        Private columnIndSlave2 As Global.System.Data.DataColumn
        
        Private columnMatricola As Global.System.Data.DataColumn
        
        Private columnLocazione As Global.System.Data.DataColumn
        
        Private columnRevFW As Global.System.Data.DataColumn
        
        Private columnContatoreConfig As Global.System.Data.DataColumn
        
        Private columnLingua As Global.System.Data.DataColumn
        
        Private columnSondaExt As Global.System.Data.DataColumn
        
        Private columnImpostazioneIngressi As Global.System.Data.DataColumn
        
        Private columnValore0V As Global.System.Data.DataColumn
        
        Private columnValore10V As Global.System.Data.DataColumn
        
        Private columnValore4mA As Global.System.Data.DataColumn
        
        Private columnValore20mA As Global.System.Data.DataColumn
        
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
        
        Private columnDescr_In_PT1 As Global.System.Data.DataColumn
        
        Private columnDescr_In_PT2 As Global.System.Data.DataColumn
        
        Private columnDescr_In_PT3 As Global.System.Data.DataColumn
        
        Private columnDescr_In_NTC As Global.System.Data.DataColumn
        
        Private columnDescr_In_0_10V As Global.System.Data.DataColumn
        
        Private columnDescr_In_4_20mA As Global.System.Data.DataColumn
        
        Private columnUnitaMisura_PT1 As Global.System.Data.DataColumn
        
        Private columnUnitaMisura_PT2 As Global.System.Data.DataColumn
        
        Private columnUnitaMisura_PT3 As Global.System.Data.DataColumn
        
        Private columnUnitaMisura_NTC As Global.System.Data.DataColumn
        
        Private columnUnitaMisura_0_10V As Global.System.Data.DataColumn
        
        Private columnUnitaMisura_4_20mA As Global.System.Data.DataColumn
        
        Private columnDescrOut_P1 As Global.System.Data.DataColumn
        
        Private columnDescrOut_P2 As Global.System.Data.DataColumn
        
        Private columnDescrOut_PM As Global.System.Data.DataColumn
        
        Private columnDescrOut_V1 As Global.System.Data.DataColumn
        
        Private columnDescrOut_V2 As Global.System.Data.DataColumn
        
        Private columnDescrOut_0_10V As Global.System.Data.DataColumn
        
        Private columnDescrOut_4_20mA As Global.System.Data.DataColumn
        
        Private columnImpostazProgOraria As Global.System.Data.DataColumn
        
        Private columnDataInizioInverno As Global.System.Data.DataColumn
        
        Private columnDataFineInverno As Global.System.Data.DataColumn
        
        Private columnDataInizioEstate As Global.System.Data.DataColumn
        
        Private columnDataFineEstate As Global.System.Data.DataColumn
        
        Private columnTipoFunzionamento As Global.System.Data.DataColumn
        
        Private columnOffsetNTC As Global.System.Data.DataColumn
        
        Private columnOffsetPT1 As Global.System.Data.DataColumn
        
        Private columnOffsetPT2 As Global.System.Data.DataColumn
        
        Private columnOffsetPT3 As Global.System.Data.DataColumn
        
        Private columnRegistrazione As Global.System.Data.DataColumn
        
        Private columnInt_Registrazione As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabGestioneImpianto"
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
        Public ReadOnly Property Valore4mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValore4mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Valore20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValore20mA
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
        Public ReadOnly Property Descr_In_PT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescr_In_PT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Descr_In_PT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescr_In_PT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Descr_In_PT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescr_In_PT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Descr_In_NTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescr_In_NTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Descr_In_0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescr_In_0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Descr_In_4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescr_In_4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitaMisura_PT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitaMisura_PT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitaMisura_PT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitaMisura_PT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitaMisura_PT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitaMisura_PT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitaMisura_NTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitaMisura_NTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitaMisura_0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitaMisura_0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitaMisura_4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitaMisura_4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrOut_P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOut_P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrOut_P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOut_P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrOut_PMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOut_PM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrOut_V1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOut_V1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrOut_V2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOut_V2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrOut_0_10VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOut_0_10V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrOut_4_20mAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOut_4_20mA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpostazProgOrariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpostazProgOraria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataInizioInvernoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInizioInverno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataFineInvernoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataFineInverno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataInizioEstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInizioEstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataFineEstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataFineEstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoFunzionamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoFunzionamento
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabGestioneImpiantoRow
            Get
                Return CType(Me.Rows(index),TabGestioneImpiantoRow)
            End Get
        End Property
        
        Public Event TabGestioneImpiantoRowChanging As TabGestioneImpiantoRowChangeEventHandler
        
        Public Event TabGestioneImpiantoRowChanged As TabGestioneImpiantoRowChangeEventHandler
        
        Public Event TabGestioneImpiantoRowDeleting As TabGestioneImpiantoRowChangeEventHandler
        
        Public Event TabGestioneImpiantoRowDeleted As TabGestioneImpiantoRowChangeEventHandler
        
    End Class
    
End Class
