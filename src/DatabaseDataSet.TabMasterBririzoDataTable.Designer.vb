Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabInstallazioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabInstallazioneRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function FindByIDInst(ByVal IDInst As String) As TabInstallazioneRow
            Return CType(Me.Rows.Find(New Object() {IDInst}),TabInstallazioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabInstallazioneDataTable = CType(MyBase.Clone,TabInstallazioneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabInstallazioneDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDInst = MyBase.Columns("IDInst")
            Me.columnIDMaster = MyBase.Columns("IDMaster")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDInst = New Global.System.Data.DataColumn("IDInst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDInst)
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDInst}, true))
            Me.columnIDInst.AllowDBNull = false
            Me.columnIDInst.Unique = true
            Me.columnIDInst.MaxLength = 100
            Me.columnIDMaster.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewTabInstallazioneRow() As TabInstallazioneRow
            Return CType(Me.NewRow,TabInstallazioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabInstallazioneRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabInstallazioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabInstallazioneRowChangedEvent) Is Nothing) Then
                RaiseEvent TabInstallazioneRowChanged(Me, New TabInstallazioneRowChangeEvent(CType(e.Row,TabInstallazioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabInstallazioneRowChangingEvent) Is Nothing) Then
                RaiseEvent TabInstallazioneRowChanging(Me, New TabInstallazioneRowChangeEvent(CType(e.Row,TabInstallazioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabInstallazioneRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabInstallazioneRowDeleted(Me, New TabInstallazioneRowChangeEvent(CType(e.Row,TabInstallazioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabInstallazioneRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabInstallazioneRowDeleting(Me, New TabInstallazioneRowChangeEvent(CType(e.Row,TabInstallazioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveTabInstallazioneRow(ByVal row As TabInstallazioneRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
            attribute2.FixedValue = "TabInstallazioneDataTable"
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
    Partial Public Class TabMasterBririzoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabMasterBririzoRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnSondaExt As Global.System.Data.DataColumn
        
        Private columnIO As Global.System.Data.DataColumn
        
        Private columnSMSKronos As Global.System.Data.DataColumn
        
        Private columnStagione As Global.System.Data.DataColumn
        
        Private columnDataInizioEstate As Global.System.Data.DataColumn
        
        Private columnDataFineEstate As Global.System.Data.DataColumn
        
        Private columnDataInizioInverno As Global.System.Data.DataColumn
        
        Private columnDataFineInverno As Global.System.Data.DataColumn
        
        Private columnNumLitri1 As Global.System.Data.DataColumn
        
        Private columnNumLitri2 As Global.System.Data.DataColumn
        
        Private columnNumLitri3 As Global.System.Data.DataColumn
        
        Private columnNumLitri4 As Global.System.Data.DataColumn
        
        Private columnNomeIn1 As Global.System.Data.DataColumn
        
        Private columnNomeIn2 As Global.System.Data.DataColumn
        
        Private columnNomeIn3 As Global.System.Data.DataColumn
        
        Private columnNomeIn4 As Global.System.Data.DataColumn
        
        Private columnContatoreConfig As Global.System.Data.DataColumn
        
        Private columnOffsetTemp As Global.System.Data.DataColumn
        
        Private columnPotereCalorifico As Global.System.Data.DataColumn
        
        Private columnRendimento As Global.System.Data.DataColumn
        
        Private columnBaudRate As Global.System.Data.DataColumn
        
        Private columnRS485 As Global.System.Data.DataColumn
        
        Private columnIndModbusSlave As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabMasterBririzo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property IDMasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDMaster
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property SondaExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSondaExt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property IOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property SMSKronosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSKronos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property StagioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStagione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DataInizioEstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInizioEstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DataFineEstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataFineEstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DataInizioInvernoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInizioInverno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DataFineInvernoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataFineInverno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property NumLitri1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumLitri1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property NumLitri2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumLitri2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property NumLitri3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumLitri3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property NumLitri4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumLitri4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property NomeIn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeIn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property NomeIn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeIn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property NomeIn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeIn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property NomeIn4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeIn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property ContatoreConfigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreConfig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property OffsetTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffsetTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PotereCalorificoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotereCalorifico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property RendimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRendimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property BaudRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaudRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property RS485Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRS485
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property IndModbusSlaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndModbusSlave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabMasterBririzoRow
            Get
                Return CType(Me.Rows(index),TabMasterBririzoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TabMasterBririzoRowChanging As TabMasterBririzoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TabMasterBririzoRowChanged As TabMasterBririzoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TabMasterBririzoRowDeleting As TabMasterBririzoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TabMasterBririzoRowDeleted As TabMasterBririzoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddTabMasterBririzoRow(ByVal row As TabMasterBririzoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddTabMasterBririzoRow(ByVal IDMaster As String, ByVal SondaExt As Short, ByVal IO As Short, ByVal SMSKronos As Short, ByVal Stagione As Short, ByVal DataInizioEstate As String, ByVal DataFineEstate As String, ByVal DataInizioInverno As String, ByVal DataFineInverno As String, ByVal NumLitri1 As Short, ByVal NumLitri2 As Short, ByVal NumLitri3 As Short, ByVal NumLitri4 As Short, ByVal NomeIn1 As String, ByVal NomeIn2 As String, ByVal NomeIn3 As String, ByVal NomeIn4 As String, ByVal ContatoreConfig As Long, ByVal OffsetTemp As Single, ByVal PotereCalorifico As Single, ByVal Rendimento As Single, ByVal BaudRate As Byte, ByVal RS485 As Byte, ByVal IndModbusSlave As Byte) As TabMasterBririzoRow
            Dim rowTabMasterBririzoRow As TabMasterBririzoRow = CType(Me.NewRow,TabMasterBririzoRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, SondaExt, IO, SMSKronos, Stagione, DataInizioEstate, DataFineEstate, DataInizioInverno, DataFineInverno, NumLitri1, NumLitri2, NumLitri3, NumLitri4, NomeIn1, NomeIn2, NomeIn3, NomeIn4, ContatoreConfig, OffsetTemp, PotereCalorifico, Rendimento, BaudRate, RS485, IndModbusSlave}
            rowTabMasterBririzoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabMasterBririzoRow)
            Return rowTabMasterBririzoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function FindByIDMaster(ByVal IDMaster As String) As TabMasterBririzoRow
            Return CType(Me.Rows.Find(New Object() {IDMaster}),TabMasterBririzoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabMasterBririzoDataTable = CType(MyBase.Clone,TabMasterBririzoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabMasterBririzoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnSondaExt = MyBase.Columns("SondaExt")
            Me.columnIO = MyBase.Columns("IO")
            Me.columnSMSKronos = MyBase.Columns("SMSKronos")
            Me.columnStagione = MyBase.Columns("Stagione")
            Me.columnDataInizioEstate = MyBase.Columns("DataInizioEstate")
            Me.columnDataFineEstate = MyBase.Columns("DataFineEstate")
            Me.columnDataInizioInverno = MyBase.Columns("DataInizioInverno")
            Me.columnDataFineInverno = MyBase.Columns("DataFineInverno")
            Me.columnNumLitri1 = MyBase.Columns("NumLitri1")
            Me.columnNumLitri2 = MyBase.Columns("NumLitri2")
            Me.columnNumLitri3 = MyBase.Columns("NumLitri3")
            Me.columnNumLitri4 = MyBase.Columns("NumLitri4")
            Me.columnNomeIn1 = MyBase.Columns("NomeIn1")
            Me.columnNomeIn2 = MyBase.Columns("NomeIn2")
            Me.columnNomeIn3 = MyBase.Columns("NomeIn3")
            Me.columnNomeIn4 = MyBase.Columns("NomeIn4")
            Me.columnContatoreConfig = MyBase.Columns("ContatoreConfig")
            Me.columnOffsetTemp = MyBase.Columns("OffsetTemp")
            Me.columnPotereCalorifico = MyBase.Columns("PotereCalorifico")
            Me.columnRendimento = MyBase.Columns("Rendimento")
            Me.columnBaudRate = MyBase.Columns("BaudRate")
            Me.columnRS485 = MyBase.Columns("RS485")
            Me.columnIndModbusSlave = MyBase.Columns("IndModbusSlave")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnSondaExt = New Global.System.Data.DataColumn("SondaExt", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSondaExt)
            Me.columnIO = New Global.System.Data.DataColumn("IO", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO)
            Me.columnSMSKronos = New Global.System.Data.DataColumn("SMSKronos", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMSKronos)
            Me.columnStagione = New Global.System.Data.DataColumn("Stagione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStagione)
            Me.columnDataInizioEstate = New Global.System.Data.DataColumn("DataInizioEstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioEstate)
            Me.columnDataFineEstate = New Global.System.Data.DataColumn("DataFineEstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataFineEstate)
            Me.columnDataInizioInverno = New Global.System.Data.DataColumn("DataInizioInverno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioInverno)
            Me.columnDataFineInverno = New Global.System.Data.DataColumn("DataFineInverno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataFineInverno)
            Me.columnNumLitri1 = New Global.System.Data.DataColumn("NumLitri1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumLitri1)
            Me.columnNumLitri2 = New Global.System.Data.DataColumn("NumLitri2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumLitri2)
            Me.columnNumLitri3 = New Global.System.Data.DataColumn("NumLitri3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumLitri3)
            Me.columnNumLitri4 = New Global.System.Data.DataColumn("NumLitri4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumLitri4)
            Me.columnNomeIn1 = New Global.System.Data.DataColumn("NomeIn1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeIn1)
            Me.columnNomeIn2 = New Global.System.Data.DataColumn("NomeIn2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeIn2)
            Me.columnNomeIn3 = New Global.System.Data.DataColumn("NomeIn3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeIn3)
            Me.columnNomeIn4 = New Global.System.Data.DataColumn("NomeIn4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeIn4)
            Me.columnContatoreConfig = New Global.System.Data.DataColumn("ContatoreConfig", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreConfig)
            Me.columnOffsetTemp = New Global.System.Data.DataColumn("OffsetTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffsetTemp)
            Me.columnPotereCalorifico = New Global.System.Data.DataColumn("PotereCalorifico", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotereCalorifico)
            Me.columnRendimento = New Global.System.Data.DataColumn("Rendimento", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRendimento)
            Me.columnBaudRate = New Global.System.Data.DataColumn("BaudRate", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaudRate)
            Me.columnRS485 = New Global.System.Data.DataColumn("RS485", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRS485)
            Me.columnIndModbusSlave = New Global.System.Data.DataColumn("IndModbusSlave", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndModbusSlave)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDMaster}, true))
            Me.columnIDMaster.AllowDBNull = false
            Me.columnIDMaster.Unique = true
            Me.columnIDMaster.MaxLength = 100
            Me.columnDataFineInverno.MaxLength = 100
            Me.columnNomeIn1.MaxLength = 100
            Me.columnNomeIn2.MaxLength = 100
            Me.columnNomeIn3.MaxLength = 100
            Me.columnNomeIn4.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewTabMasterBririzoRow() As TabMasterBririzoRow
            Return CType(Me.NewRow,TabMasterBririzoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabMasterBririzoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabMasterBririzoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabMasterBririzoRowChangedEvent) Is Nothing) Then
                RaiseEvent TabMasterBririzoRowChanged(Me, New TabMasterBririzoRowChangeEvent(CType(e.Row,TabMasterBririzoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabMasterBririzoRowChangingEvent) Is Nothing) Then
                RaiseEvent TabMasterBririzoRowChanging(Me, New TabMasterBririzoRowChangeEvent(CType(e.Row,TabMasterBririzoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabMasterBririzoRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabMasterBririzoRowDeleted(Me, New TabMasterBririzoRowChangeEvent(CType(e.Row,TabMasterBririzoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabMasterBririzoRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabMasterBririzoRowDeleting(Me, New TabMasterBririzoRowChangeEvent(CType(e.Row,TabMasterBririzoRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
