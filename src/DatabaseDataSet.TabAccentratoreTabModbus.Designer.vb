Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TabAccentratoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabAccentratoreRow)
        
        Private columnInd1 As Global.System.Data.DataColumn
        
        Private columnMatricolaAccentratore As Global.System.Data.DataColumn
        
        Private columnMatricolaContatore As Global.System.Data.DataColumn
        
        Private columnInd2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabAccentratore"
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
        Public ReadOnly Property Ind1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MatricolaAccentratoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatricolaAccentratore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MatricolaContatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatricolaContatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ind2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInd2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabAccentratoreRow
            Get
                Return CType(Me.Rows(index),TabAccentratoreRow)
            End Get
        End Property
        
        Public Event TabAccentratoreRowChanging As TabAccentratoreRowChangeEventHandler
        
        Public Event TabAccentratoreRowChanged As TabAccentratoreRowChangeEventHandler
        
        Public Event TabAccentratoreRowDeleting As TabAccentratoreRowChangeEventHandler
        
        Public Event TabAccentratoreRowDeleted As TabAccentratoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabAccentratoreRow(ByVal row As TabAccentratoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabAccentratoreRow(ByVal Ind1 As Short, ByVal MatricolaAccentratore As String, ByVal MatricolaContatore As String, ByVal Ind2 As Short) As TabAccentratoreRow
            Dim rowTabAccentratoreRow As TabAccentratoreRow = CType(Me.NewRow,TabAccentratoreRow)
            Dim columnValuesArray() As Object = New Object() {Ind1, MatricolaAccentratore, MatricolaContatore, Ind2}
            rowTabAccentratoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabAccentratoreRow)
            Return rowTabAccentratoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByInd1(ByVal Ind1 As Short) As TabAccentratoreRow
            Return CType(Me.Rows.Find(New Object() {Ind1}),TabAccentratoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabAccentratoreDataTable = CType(MyBase.Clone,TabAccentratoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabAccentratoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnInd1 = MyBase.Columns("Ind1")
            Me.columnMatricolaAccentratore = MyBase.Columns("MatricolaAccentratore")
            Me.columnMatricolaContatore = MyBase.Columns("MatricolaContatore")
            Me.columnInd2 = MyBase.Columns("Ind2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnInd1 = New Global.System.Data.DataColumn("Ind1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInd1)
            Me.columnMatricolaAccentratore = New Global.System.Data.DataColumn("MatricolaAccentratore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricolaAccentratore)
            Me.columnMatricolaContatore = New Global.System.Data.DataColumn("MatricolaContatore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricolaContatore)
            Me.columnInd2 = New Global.System.Data.DataColumn("Ind2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInd2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInd1}, true))
            Me.columnInd1.AllowDBNull = false
            Me.columnInd1.Unique = true
            Me.columnMatricolaAccentratore.AllowDBNull = false
            Me.columnMatricolaAccentratore.MaxLength = 30
            Me.columnMatricolaContatore.AllowDBNull = false
            Me.columnMatricolaContatore.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabAccentratoreRow() As TabAccentratoreRow
            Return CType(Me.NewRow,TabAccentratoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabAccentratoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabAccentratoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabAccentratoreRowChangedEvent) Is Nothing) Then
                RaiseEvent TabAccentratoreRowChanged(Me, New TabAccentratoreRowChangeEvent(CType(e.Row,TabAccentratoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabAccentratoreRowChangingEvent) Is Nothing) Then
                RaiseEvent TabAccentratoreRowChanging(Me, New TabAccentratoreRowChangeEvent(CType(e.Row,TabAccentratoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabAccentratoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabAccentratoreRowDeleted(Me, New TabAccentratoreRowChangeEvent(CType(e.Row,TabAccentratoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabAccentratoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabAccentratoreRowDeleting(Me, New TabAccentratoreRowChangeEvent(CType(e.Row,TabAccentratoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabAccentratoreRow(ByVal row As TabAccentratoreRow)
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
            attribute2.FixedValue = "TabAccentratoreDataTable"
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
    Partial Public Class TabModbusDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabModbusRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnIndSlave As Global.System.Data.DataColumn
        
        Private columnMatricola As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnBlocco As Global.System.Data.DataColumn
        
        Private columnParametro As Global.System.Data.DataColumn
        
        Private columnIndVariabile As Global.System.Data.DataColumn
        
        Private columnMin As Global.System.Data.DataColumn
        
        Private columnMax As Global.System.Data.DataColumn
        
        Private columnValore As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnFormato As Global.System.Data.DataColumn
        
        Private columnAllarme As Global.System.Data.DataColumn
        
        Private columnMoltiplicatore As Global.System.Data.DataColumn
        
        Private columnDecimali As Global.System.Data.DataColumn
        
        Private columnRO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabModbus"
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
        Public ReadOnly Property IndSlaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndSlave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MatricolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatricola
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloccoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlocco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParametroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParametro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndVariabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndVariabile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllarmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllarme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MoltiplicatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoltiplicatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DecimaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecimali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabModbusRow
            Get
                Return CType(Me.Rows(index),TabModbusRow)
            End Get
        End Property
        
        Public Event TabModbusRowChanging As TabModbusRowChangeEventHandler
        
        Public Event TabModbusRowChanged As TabModbusRowChangeEventHandler
        
        Public Event TabModbusRowDeleting As TabModbusRowChangeEventHandler
        
        Public Event TabModbusRowDeleted As TabModbusRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabModbusRow(ByVal row As TabModbusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabModbusRow( _
                    ByVal IDMaster As String,  _
                    ByVal IndSlave As Byte,  _
                    ByVal Matricola As String,  _
                    ByVal Tipo As Byte,  _
                    ByVal Blocco As Byte,  _
                    ByVal Parametro As Byte,  _
                    ByVal IndVariabile As String,  _
                    ByVal Min As String,  _
                    ByVal Max As String,  _
                    ByVal Valore As String,  _
                    ByVal Note As String,  _
                    ByVal Formato As Byte,  _
                    ByVal Allarme As Byte,  _
                    ByVal Moltiplicatore As Single,  _
                    ByVal Decimali As Byte,  _
                    ByVal RO As Boolean) As TabModbusRow
            Dim rowTabModbusRow As TabModbusRow = CType(Me.NewRow,TabModbusRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, IndSlave, Matricola, Tipo, Blocco, Parametro, IndVariabile, Min, Max, Valore, Note, Formato, Allarme, Moltiplicatore, Decimali, RO}
            rowTabModbusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabModbusRow)
            Return rowTabModbusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIndSlaveBloccoParametro(ByVal IndSlave As Byte, ByVal Blocco As Byte, ByVal Parametro As Byte) As TabModbusRow
            Return CType(Me.Rows.Find(New Object() {IndSlave, Blocco, Parametro}),TabModbusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabModbusDataTable = CType(MyBase.Clone,TabModbusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabModbusDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnIndSlave = MyBase.Columns("IndSlave")
            Me.columnMatricola = MyBase.Columns("Matricola")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnBlocco = MyBase.Columns("Blocco")
            Me.columnParametro = MyBase.Columns("Parametro")
            Me.columnIndVariabile = MyBase.Columns("IndVariabile")
            Me.columnMin = MyBase.Columns("Min")
            Me.columnMax = MyBase.Columns("Max")
            Me.columnValore = MyBase.Columns("Valore")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnFormato = MyBase.Columns("Formato")
            Me.columnAllarme = MyBase.Columns("Allarme")
            Me.columnMoltiplicatore = MyBase.Columns("Moltiplicatore")
            Me.columnDecimali = MyBase.Columns("Decimali")
            Me.columnRO = MyBase.Columns("RO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnIndSlave = New Global.System.Data.DataColumn("IndSlave", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave)
            Me.columnMatricola = New Global.System.Data.DataColumn("Matricola", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricola)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnBlocco = New Global.System.Data.DataColumn("Blocco", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlocco)
            Me.columnParametro = New Global.System.Data.DataColumn("Parametro", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParametro)
            Me.columnIndVariabile = New Global.System.Data.DataColumn("IndVariabile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndVariabile)
            Me.columnMin = New Global.System.Data.DataColumn("Min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin)
            Me.columnMax = New Global.System.Data.DataColumn("Max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax)
            Me.columnValore = New Global.System.Data.DataColumn("Valore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnFormato = New Global.System.Data.DataColumn("Formato", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormato)
            Me.columnAllarme = New Global.System.Data.DataColumn("Allarme", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllarme)
            Me.columnMoltiplicatore = New Global.System.Data.DataColumn("Moltiplicatore", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoltiplicatore)
            Me.columnDecimali = New Global.System.Data.DataColumn("Decimali", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimali)
            Me.columnRO = New Global.System.Data.DataColumn("RO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndSlave, Me.columnBlocco, Me.columnParametro}, true))
            Me.columnIDMaster.MaxLength = 7
            Me.columnIndSlave.AllowDBNull = false
            Me.columnMatricola.MaxLength = 3
            Me.columnBlocco.AllowDBNull = false
            Me.columnParametro.AllowDBNull = false
            Me.columnIndVariabile.DefaultValue = CType("",String)
            Me.columnIndVariabile.MaxLength = 10
            Me.columnMin.DefaultValue = CType("",String)
            Me.columnMin.MaxLength = 10
            Me.columnMax.DefaultValue = CType("",String)
            Me.columnMax.MaxLength = 10
            Me.columnValore.DefaultValue = CType("",String)
            Me.columnValore.MaxLength = 30
            Me.columnNote.DefaultValue = CType("",String)
            Me.columnNote.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabModbusRow() As TabModbusRow
            Return CType(Me.NewRow,TabModbusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabModbusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabModbusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabModbusRowChangedEvent) Is Nothing) Then
                RaiseEvent TabModbusRowChanged(Me, New TabModbusRowChangeEvent(CType(e.Row,TabModbusRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
