Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabVaporeGestioneImpiantoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabVaporeGestioneImpiantoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DatabaseDataSet = New DatabaseDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TabVaporeGestioneImpiantoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class TabVaporeFotoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabVaporeFotoRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnIndSlave1 As Global.System.Data.DataColumn
        
        Private columnIndSlave2 As Global.System.Data.DataColumn
        
        Private columnDataOra As Global.System.Data.DataColumn
        
        Private columnMatricola As Global.System.Data.DataColumn
        
        Private columnAllarmiL As Global.System.Data.DataColumn
        
        Private columnAllarmiM As Global.System.Data.DataColumn
        
        Private columnP01 As Global.System.Data.DataColumn
        
        Private columnP02 As Global.System.Data.DataColumn
        
        Private columnP03 As Global.System.Data.DataColumn
        
        Private columnP04 As Global.System.Data.DataColumn
        
        Private columnP05 As Global.System.Data.DataColumn
        
        Private columnP06 As Global.System.Data.DataColumn
        
        Private columnP07 As Global.System.Data.DataColumn
        
        Private columnP08 As Global.System.Data.DataColumn
        
        Private columnP09 As Global.System.Data.DataColumn
        
        Private columnP10 As Global.System.Data.DataColumn
        
        Private columnP11 As Global.System.Data.DataColumn
        
        Private columnP12 As Global.System.Data.DataColumn
        
        Private columnP13 As Global.System.Data.DataColumn
        
        Private columnP14 As Global.System.Data.DataColumn
        
        Private columnP15 As Global.System.Data.DataColumn
        
        Private columnP16 As Global.System.Data.DataColumn
        
        Private columnP17 As Global.System.Data.DataColumn
        
        Private columnP18 As Global.System.Data.DataColumn
        
        Private columnP19 As Global.System.Data.DataColumn
        
        Private columnP20 As Global.System.Data.DataColumn
        
        Private columnP21 As Global.System.Data.DataColumn
        
        Private columnP22 As Global.System.Data.DataColumn
        
        Private columnP23 As Global.System.Data.DataColumn
        
        Private columnP24 As Global.System.Data.DataColumn
        
        Private columnP25 As Global.System.Data.DataColumn
        
        Private columnP26 As Global.System.Data.DataColumn
        
        Private columnP27 As Global.System.Data.DataColumn
        
        Private columnP28 As Global.System.Data.DataColumn
        
        Private columnP29 As Global.System.Data.DataColumn
        
        Private columnP30 As Global.System.Data.DataColumn
        
        Private columnP31 As Global.System.Data.DataColumn
        
        Private columnP32 As Global.System.Data.DataColumn
        
        Private columnP33 As Global.System.Data.DataColumn
        
        Private columnP34 As Global.System.Data.DataColumn
        
        Private columnP35 As Global.System.Data.DataColumn
        
        Private columnP36 As Global.System.Data.DataColumn
        
        Private columnP37 As Global.System.Data.DataColumn
        
        Private columnP38 As Global.System.Data.DataColumn
        
        Private columnP39 As Global.System.Data.DataColumn
        
        Private columnP40 As Global.System.Data.DataColumn
        
        Private columnP41 As Global.System.Data.DataColumn
        
        Private columnP42 As Global.System.Data.DataColumn
        
        Private columnP43 As Global.System.Data.DataColumn
        
        Private columnP44 As Global.System.Data.DataColumn
        
        Private columnP45 As Global.System.Data.DataColumn
        
        Private columnP46 As Global.System.Data.DataColumn
        
        Private columnP47 As Global.System.Data.DataColumn
        
        Private columnP48 As Global.System.Data.DataColumn
        
        Private columnP49 As Global.System.Data.DataColumn
        
        Private columnP50 As Global.System.Data.DataColumn
        
        Private columnP51 As Global.System.Data.DataColumn
        
        Private columnP52 As Global.System.Data.DataColumn
        
        Private columnP53 As Global.System.Data.DataColumn
        
        Private columnP54 As Global.System.Data.DataColumn
        
        Private columnP55 As Global.System.Data.DataColumn
        
        Private columnP56 As Global.System.Data.DataColumn
        
        Private columnP57 As Global.System.Data.DataColumn
        
        Private columnP58 As Global.System.Data.DataColumn
        
        Private columnP59 As Global.System.Data.DataColumn
        
        Private columnP60 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabVaporeFoto"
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
        Public ReadOnly Property AllarmiLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllarmiL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllarmiMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllarmiM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P51Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP51
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P52Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP52
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P53Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP53
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P54Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP54
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P55Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP55
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P56Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP56
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P57Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP57
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P58Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP58
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P59Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP59
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP60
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabVaporeFotoRow
            Get
                Return CType(Me.Rows(index),TabVaporeFotoRow)
            End Get
        End Property
        
        Public Event TabVaporeFotoRowChanging As TabVaporeFotoRowChangeEventHandler
        
        Public Event TabVaporeFotoRowChanged As TabVaporeFotoRowChangeEventHandler
        
        Public Event TabVaporeFotoRowDeleting As TabVaporeFotoRowChangeEventHandler
        
        Public Event TabVaporeFotoRowDeleted As TabVaporeFotoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabVaporeFotoRow(ByVal row As TabVaporeFotoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabVaporeFotoRow(ByVal IDMaster As String, ByVal IndSlave1 As Short, ByVal IndSlave2 As Short, ByVal DataOra As Date, ByVal Matricola As String, ByVal AllarmiL As Long, ByVal AllarmiM As Long, ByVal P01 As String, ByVal P02 As String, ByVal P03 As String, ByVal P04 As String, ByVal P05 As String, ByVal P06 As String, ByVal P07 As String, ByVal P08 As String, ByVal P09 As String, ByVal P10 As String, ByVal P11 As String, ByVal P12 As String, ByVal P13 As String, ByVal P14 As String, ByVal P15 As String, ByVal P16 As String, ByVal P17 As String, ByVal P18 As String, ByVal P19 As String, ByVal P20 As String, ByVal P21 As String, ByVal P22 As String, ByVal P23 As String, ByVal P24 As String, ByVal P25 As String, ByVal P26 As String, ByVal P27 As String, ByVal P28 As String, ByVal P29 As String, ByVal P30 As String, ByVal P31 As String, ByVal P32 As String, ByVal P33 As String, ByVal P34 As String, ByVal P35 As String, ByVal P36 As String, ByVal P37 As String, ByVal P38 As String, ByVal P39 As String, ByVal P40 As String, ByVal P41 As String, ByVal P42 As String, ByVal P43 As String, ByVal P44 As String, ByVal P45 As String, ByVal P46 As String, ByVal P47 As String, ByVal P48 As String, ByVal P49 As String, ByVal P50 As String, ByVal P51 As String, ByVal P52 As String, ByVal P53 As String, ByVal P54 As String, ByVal P55 As String, ByVal P56 As String, ByVal P57 As String, ByVal P58 As String, ByVal P59 As String, ByVal P60 As String) As TabVaporeFotoRow
            Dim rowTabVaporeFotoRow As TabVaporeFotoRow = CType(Me.NewRow,TabVaporeFotoRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, IndSlave1, IndSlave2, DataOra, Matricola, AllarmiL, AllarmiM, P01, P02, P03, P04, P05, P06, P07, P08, P09, P10, P11, P12, P13, P14, P15, P16, P17, P18, P19, P20, P21, P22, P23, P24, P25, P26, P27, P28, P29, P30, P31, P32, P33, P34, P35, P36, P37, P38, P39, P40, P41, P42, P43, P44, P45, P46, P47, P48, P49, P50, P51, P52, P53, P54, P55, P56, P57, P58, P59, P60}
            rowTabVaporeFotoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabVaporeFotoRow)
            Return rowTabVaporeFotoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIndSlave1IndSlave2DataOraAllarmiLAllarmiM(ByVal IndSlave1 As Short, ByVal IndSlave2 As Short, ByVal DataOra As Date, ByVal AllarmiL As Long, ByVal AllarmiM As Long) As TabVaporeFotoRow
            Return CType(Me.Rows.Find(New Object() {IndSlave1, IndSlave2, DataOra, AllarmiL, AllarmiM}),TabVaporeFotoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabVaporeFotoDataTable = CType(MyBase.Clone,TabVaporeFotoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabVaporeFotoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnIndSlave1 = MyBase.Columns("IndSlave1")
            Me.columnIndSlave2 = MyBase.Columns("IndSlave2")
            Me.columnDataOra = MyBase.Columns("DataOra")
            Me.columnMatricola = MyBase.Columns("Matricola")
            Me.columnAllarmiL = MyBase.Columns("AllarmiL")
            Me.columnAllarmiM = MyBase.Columns("AllarmiM")
            Me.columnP01 = MyBase.Columns("P01")
            Me.columnP02 = MyBase.Columns("P02")
            Me.columnP03 = MyBase.Columns("P03")
            Me.columnP04 = MyBase.Columns("P04")
            Me.columnP05 = MyBase.Columns("P05")
            Me.columnP06 = MyBase.Columns("P06")
            Me.columnP07 = MyBase.Columns("P07")
            Me.columnP08 = MyBase.Columns("P08")
            Me.columnP09 = MyBase.Columns("P09")
            Me.columnP10 = MyBase.Columns("P10")
            Me.columnP11 = MyBase.Columns("P11")
            Me.columnP12 = MyBase.Columns("P12")
            Me.columnP13 = MyBase.Columns("P13")
            Me.columnP14 = MyBase.Columns("P14")
            Me.columnP15 = MyBase.Columns("P15")
            Me.columnP16 = MyBase.Columns("P16")
            Me.columnP17 = MyBase.Columns("P17")
            Me.columnP18 = MyBase.Columns("P18")
            Me.columnP19 = MyBase.Columns("P19")
            Me.columnP20 = MyBase.Columns("P20")
            Me.columnP21 = MyBase.Columns("P21")
            Me.columnP22 = MyBase.Columns("P22")
            Me.columnP23 = MyBase.Columns("P23")
            Me.columnP24 = MyBase.Columns("P24")
            Me.columnP25 = MyBase.Columns("P25")
            Me.columnP26 = MyBase.Columns("P26")
            Me.columnP27 = MyBase.Columns("P27")
            Me.columnP28 = MyBase.Columns("P28")
            Me.columnP29 = MyBase.Columns("P29")
            Me.columnP30 = MyBase.Columns("P30")
            Me.columnP31 = MyBase.Columns("P31")
            Me.columnP32 = MyBase.Columns("P32")
            Me.columnP33 = MyBase.Columns("P33")
            Me.columnP34 = MyBase.Columns("P34")
            Me.columnP35 = MyBase.Columns("P35")
            Me.columnP36 = MyBase.Columns("P36")
            Me.columnP37 = MyBase.Columns("P37")
            Me.columnP38 = MyBase.Columns("P38")
            Me.columnP39 = MyBase.Columns("P39")
            Me.columnP40 = MyBase.Columns("P40")
            Me.columnP41 = MyBase.Columns("P41")
            Me.columnP42 = MyBase.Columns("P42")
            Me.columnP43 = MyBase.Columns("P43")
            Me.columnP44 = MyBase.Columns("P44")
            Me.columnP45 = MyBase.Columns("P45")
            Me.columnP46 = MyBase.Columns("P46")
            Me.columnP47 = MyBase.Columns("P47")
            Me.columnP48 = MyBase.Columns("P48")
            Me.columnP49 = MyBase.Columns("P49")
            Me.columnP50 = MyBase.Columns("P50")
            Me.columnP51 = MyBase.Columns("P51")
            Me.columnP52 = MyBase.Columns("P52")
            Me.columnP53 = MyBase.Columns("P53")
            Me.columnP54 = MyBase.Columns("P54")
            Me.columnP55 = MyBase.Columns("P55")
            Me.columnP56 = MyBase.Columns("P56")
            Me.columnP57 = MyBase.Columns("P57")
            Me.columnP58 = MyBase.Columns("P58")
            Me.columnP59 = MyBase.Columns("P59")
            Me.columnP60 = MyBase.Columns("P60")
        End Sub
        
    End Class
    
End Class
