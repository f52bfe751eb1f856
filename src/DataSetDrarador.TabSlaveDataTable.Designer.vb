Option Strict Off
Option Explicit On

Partial Public Class DataSetDrarador
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabMasterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetDrarador = New DataSetDrarador()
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
            attribute2.FixedValue = "TabMasterDataTable"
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
    Partial Public Class TabSlaveDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabSlaveRow)
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnMatricola As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnFWslave As Global.System.Data.DataColumn
        
        Private columnFWcronobus As Global.System.Data.DataColumn
        
        Private columnDataInstCont As Global.System.Data.DataColumn
        
        Private columnNumSerieCont As Global.System.Data.DataColumn
        
        Private columnLocazione As Global.System.Data.DataColumn
        
        Private columnImpostazCronobus As Global.System.Data.DataColumn
        
        Private columnSMS As Global.System.Data.DataColumn
        
        Private columnNomeInquilino As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnNumLitriAcqua As Global.System.Data.DataColumn
        
        Private columnImpostazioniClima As Global.System.Data.DataColumn
        
        Private columnTmin As Global.System.Data.DataColumn
        
        Private columnTmax As Global.System.Data.DataColumn
        
        Private columnSetMandRisc As Global.System.Data.DataColumn
        
        Private columnSetSanitario As Global.System.Data.DataColumn
        
        Private columnTipoClima As Global.System.Data.DataColumn
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnLingua As Global.System.Data.DataColumn
        
        Private columnFlag As Global.System.Data.DataColumn
        
        Private columnCurvaClima As Global.System.Data.DataColumn
        
        Private columnTminRaffr As Global.System.Data.DataColumn
        
        Private columnTmaxRaffr As Global.System.Data.DataColumn
        
        Private columnSetMandRaffr As Global.System.Data.DataColumn
        
        Private columnNumSerieCont2 As Global.System.Data.DataColumn
        
        Private columnContatore As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabSlave"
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
        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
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
        Public ReadOnly Property FWslaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWslave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FWcronobusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWcronobus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataInstContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInstCont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumSerieContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSerieCont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpostazCronobusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpostazCronobus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeInquilinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeInquilino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumLitriAcquaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumLitriAcqua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpostazioniClimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpostazioniClima
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetMandRiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetMandRisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetSanitarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetSanitario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoClimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoClima
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDMasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDMaster
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinguaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLingua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurvaClimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurvaClima
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TminRaffrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTminRaffr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TmaxRaffrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmaxRaffr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetMandRaffrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetMandRaffr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumSerieCont2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSerieCont2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatore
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabSlaveRow
            Get
                Return CType(Me.Rows(index),TabSlaveRow)
            End Get
        End Property
        
        Public Event TabSlaveRowChanging As TabSlaveRowChangeEventHandler
        
        Public Event TabSlaveRowChanged As TabSlaveRowChangeEventHandler
        
        Public Event TabSlaveRowDeleting As TabSlaveRowChangeEventHandler
        
        Public Event TabSlaveRowDeleted As TabSlaveRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabSlaveRow(ByVal row As TabSlaveRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabSlaveRow( _
                    ByVal Numero As Short,  _
                    ByVal Matricola As String,  _
                    ByVal Tipo As Short,  _
                    ByVal FWslave As String,  _
                    ByVal FWcronobus As String,  _
                    ByVal DataInstCont As String,  _
                    ByVal NumSerieCont As Long,  _
                    ByVal Locazione As String,  _
                    ByVal ImpostazCronobus As Short,  _
                    ByVal SMS As String,  _
                    ByVal NomeInquilino As String,  _
                    ByVal Note As String,  _
                    ByVal NumLitriAcqua As Short,  _
                    ByVal ImpostazioniClima As Short,  _
                    ByVal Tmin As Short,  _
                    ByVal Tmax As Short,  _
                    ByVal SetMandRisc As Short,  _
                    ByVal SetSanitario As String,  _
                    ByVal TipoClima As Short,  _
                    ByVal IDMaster As String,  _
                    ByVal Lingua As Short,  _
                    ByVal Flag As Integer,  _
                    ByVal CurvaClima As Short,  _
                    ByVal TminRaffr As Short,  _
                    ByVal TmaxRaffr As Short,  _
                    ByVal SetMandRaffr As Short,  _
                    ByVal NumSerieCont2 As Long,  _
                    ByVal Contatore As Long) As TabSlaveRow
            Dim rowTabSlaveRow As TabSlaveRow = CType(Me.NewRow,TabSlaveRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Matricola, Tipo, FWslave, FWcronobus, DataInstCont, NumSerieCont, Locazione, ImpostazCronobus, SMS, NomeInquilino, Note, NumLitriAcqua, ImpostazioniClima, Tmin, Tmax, SetMandRisc, SetSanitario, TipoClima, IDMaster, Lingua, Flag, CurvaClima, TminRaffr, TmaxRaffr, SetMandRaffr, NumSerieCont2, Contatore}
            rowTabSlaveRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabSlaveRow)
            Return rowTabSlaveRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNumero(ByVal Numero As Short) As TabSlaveRow
            Return CType(Me.Rows.Find(New Object() {Numero}),TabSlaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabSlaveDataTable = CType(MyBase.Clone,TabSlaveDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabSlaveDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnMatricola = MyBase.Columns("Matricola")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnFWslave = MyBase.Columns("FWslave")
            Me.columnFWcronobus = MyBase.Columns("FWcronobus")
            Me.columnDataInstCont = MyBase.Columns("DataInstCont")
            Me.columnNumSerieCont = MyBase.Columns("NumSerieCont")
            Me.columnLocazione = MyBase.Columns("Locazione")
            Me.columnImpostazCronobus = MyBase.Columns("ImpostazCronobus")
            Me.columnSMS = MyBase.Columns("SMS")
            Me.columnNomeInquilino = MyBase.Columns("NomeInquilino")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnNumLitriAcqua = MyBase.Columns("NumLitriAcqua")
            Me.columnImpostazioniClima = MyBase.Columns("ImpostazioniClima")
            Me.columnTmin = MyBase.Columns("Tmin")
            Me.columnTmax = MyBase.Columns("Tmax")
            Me.columnSetMandRisc = MyBase.Columns("SetMandRisc")
            Me.columnSetSanitario = MyBase.Columns("SetSanitario")
            Me.columnTipoClima = MyBase.Columns("TipoClima")
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnLingua = MyBase.Columns("Lingua")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnCurvaClima = MyBase.Columns("CurvaClima")
            Me.columnTminRaffr = MyBase.Columns("TminRaffr")
            Me.columnTmaxRaffr = MyBase.Columns("TmaxRaffr")
            Me.columnSetMandRaffr = MyBase.Columns("SetMandRaffr")
            Me.columnNumSerieCont2 = MyBase.Columns("NumSerieCont2")
            Me.columnContatore = MyBase.Columns("Contatore")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnMatricola = New Global.System.Data.DataColumn("Matricola", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricola)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnFWslave = New Global.System.Data.DataColumn("FWslave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWslave)
            Me.columnFWcronobus = New Global.System.Data.DataColumn("FWcronobus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWcronobus)
            Me.columnDataInstCont = New Global.System.Data.DataColumn("DataInstCont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInstCont)
            Me.columnNumSerieCont = New Global.System.Data.DataColumn("NumSerieCont", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSerieCont)
            Me.columnLocazione = New Global.System.Data.DataColumn("Locazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocazione)
            Me.columnImpostazCronobus = New Global.System.Data.DataColumn("ImpostazCronobus", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostazCronobus)
            Me.columnSMS = New Global.System.Data.DataColumn("SMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMS)
            Me.columnNomeInquilino = New Global.System.Data.DataColumn("NomeInquilino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeInquilino)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnNumLitriAcqua = New Global.System.Data.DataColumn("NumLitriAcqua", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumLitriAcqua)
            Me.columnImpostazioniClima = New Global.System.Data.DataColumn("ImpostazioniClima", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostazioniClima)
            Me.columnTmin = New Global.System.Data.DataColumn("Tmin", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTmin)
            Me.columnTmax = New Global.System.Data.DataColumn("Tmax", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTmax)
            Me.columnSetMandRisc = New Global.System.Data.DataColumn("SetMandRisc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetMandRisc)
            Me.columnSetSanitario = New Global.System.Data.DataColumn("SetSanitario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetSanitario)
            Me.columnTipoClima = New Global.System.Data.DataColumn("TipoClima", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoClima)
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnLingua = New Global.System.Data.DataColumn("Lingua", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLingua)
            Me.columnFlag = New Global.System.Data.DataColumn("Flag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnCurvaClima = New Global.System.Data.DataColumn("CurvaClima", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurvaClima)
            Me.columnTminRaffr = New Global.System.Data.DataColumn("TminRaffr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTminRaffr)
            Me.columnTmaxRaffr = New Global.System.Data.DataColumn("TmaxRaffr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTmaxRaffr)
            Me.columnSetMandRaffr = New Global.System.Data.DataColumn("SetMandRaffr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetMandRaffr)
            Me.columnNumSerieCont2 = New Global.System.Data.DataColumn("NumSerieCont2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSerieCont2)
            Me.columnContatore = New Global.System.Data.DataColumn("Contatore", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatore)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero}, true))
            Me.columnNumero.AllowDBNull = false
            Me.columnNumero.Unique = true
            Me.columnMatricola.MaxLength = 100
            Me.columnFWslave.MaxLength = 100
            Me.columnFWcronobus.MaxLength = 100
            Me.columnDataInstCont.MaxLength = 100
            Me.columnLocazione.MaxLength = 100
            Me.columnSMS.MaxLength = 100
            Me.columnNomeInquilino.MaxLength = 100
            Me.columnNote.MaxLength = 100
            Me.columnIDMaster.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabSlaveRow() As TabSlaveRow
            Return CType(Me.NewRow,TabSlaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabSlaveRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabSlaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabSlaveRowChangedEvent) Is Nothing) Then
                RaiseEvent TabSlaveRowChanged(Me, New TabSlaveRowChangeEvent(CType(e.Row,TabSlaveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabSlaveRowChangingEvent) Is Nothing) Then
                RaiseEvent TabSlaveRowChanging(Me, New TabSlaveRowChangeEvent(CType(e.Row,TabSlaveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabSlaveRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabSlaveRowDeleted(Me, New TabSlaveRowChangeEvent(CType(e.Row,TabSlaveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabSlaveRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabSlaveRowDeleting(Me, New TabSlaveRowChangeEvent(CType(e.Row,TabSlaveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabSlaveRow(ByVal row As TabSlaveRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetDrarador = New DataSetDrarador()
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
            attribute2.FixedValue = "TabSlaveDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabAllarmiRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabAllarmi As TabAllarmiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabAllarmi = CType(Me.Table,TabAllarmiDataTable)
        End Sub
        
    End Class
    
End Class
