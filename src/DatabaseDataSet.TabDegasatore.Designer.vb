Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TabDegasatoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabDegasatoreRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnIndSlave1 As Global.System.Data.DataColumn
        
        Private columnIndSlave2 As Global.System.Data.DataColumn
        
        Private columnMatricola As Global.System.Data.DataColumn
        
        Private columnContatoreConfig As Global.System.Data.DataColumn
        
        Private columnRevFW As Global.System.Data.DataColumn
        
        Private columnLocazione As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabDegasatore"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabDegasatoreRow
            Get
                Return CType(Me.Rows(index),TabDegasatoreRow)
            End Get
        End Property
        
        Public Event TabDegasatoreRowChanging As TabDegasatoreRowChangeEventHandler
        
        Public Event TabDegasatoreRowChanged As TabDegasatoreRowChangeEventHandler
        
        Public Event TabDegasatoreRowDeleting As TabDegasatoreRowChangeEventHandler
        
        Public Event TabDegasatoreRowDeleted As TabDegasatoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabDegasatoreRow(ByVal row As TabDegasatoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabDegasatoreRow(ByVal IDMaster As String, ByVal IndSlave1 As Short, ByVal IndSlave2 As Short, ByVal Matricola As String, ByVal ContatoreConfig As Long, ByVal RevFW As String, ByVal Locazione As String, ByVal P01 As String, ByVal P02 As String, ByVal P03 As String, ByVal P04 As String, ByVal P05 As String, ByVal P06 As String, ByVal P07 As String, ByVal P08 As String, ByVal P09 As String, ByVal P10 As String, ByVal P11 As String, ByVal P12 As String, ByVal P13 As String, ByVal P14 As String, ByVal P15 As String, ByVal P16 As String, ByVal P17 As String, ByVal P18 As String, ByVal P19 As String, ByVal P20 As String, ByVal P21 As String, ByVal P22 As String, ByVal P23 As String, ByVal P24 As String, ByVal P25 As String, ByVal P26 As String, ByVal P27 As String, ByVal P28 As String, ByVal P29 As String, ByVal P30 As String) As TabDegasatoreRow
            Dim rowTabDegasatoreRow As TabDegasatoreRow = CType(Me.NewRow,TabDegasatoreRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, IndSlave1, IndSlave2, Matricola, ContatoreConfig, RevFW, Locazione, P01, P02, P03, P04, P05, P06, P07, P08, P09, P10, P11, P12, P13, P14, P15, P16, P17, P18, P19, P20, P21, P22, P23, P24, P25, P26, P27, P28, P29, P30}
            rowTabDegasatoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabDegasatoreRow)
            Return rowTabDegasatoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIndSlave1IndSlave2(ByVal IndSlave1 As Short, ByVal IndSlave2 As Short) As TabDegasatoreRow
            Return CType(Me.Rows.Find(New Object() {IndSlave1, IndSlave2}),TabDegasatoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabDegasatoreDataTable = CType(MyBase.Clone,TabDegasatoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabDegasatoreDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnIndSlave1 = MyBase.Columns("IndSlave1")
            Me.columnIndSlave2 = MyBase.Columns("IndSlave2")
            Me.columnMatricola = MyBase.Columns("Matricola")
            Me.columnContatoreConfig = MyBase.Columns("ContatoreConfig")
            Me.columnRevFW = MyBase.Columns("RevFW")
            Me.columnLocazione = MyBase.Columns("Locazione")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnIndSlave1 = New Global.System.Data.DataColumn("IndSlave1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave1)
            Me.columnIndSlave2 = New Global.System.Data.DataColumn("IndSlave2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave2)
            Me.columnMatricola = New Global.System.Data.DataColumn("Matricola", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricola)
            Me.columnContatoreConfig = New Global.System.Data.DataColumn("ContatoreConfig", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreConfig)
            Me.columnRevFW = New Global.System.Data.DataColumn("RevFW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevFW)
            Me.columnLocazione = New Global.System.Data.DataColumn("Locazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocazione)
            Me.columnP01 = New Global.System.Data.DataColumn("P01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP01)
            Me.columnP02 = New Global.System.Data.DataColumn("P02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP02)
            Me.columnP03 = New Global.System.Data.DataColumn("P03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP03)
            Me.columnP04 = New Global.System.Data.DataColumn("P04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP04)
            Me.columnP05 = New Global.System.Data.DataColumn("P05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP05)
            Me.columnP06 = New Global.System.Data.DataColumn("P06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP06)
            Me.columnP07 = New Global.System.Data.DataColumn("P07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP07)
            Me.columnP08 = New Global.System.Data.DataColumn("P08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP08)
            Me.columnP09 = New Global.System.Data.DataColumn("P09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP09)
            Me.columnP10 = New Global.System.Data.DataColumn("P10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP10)
            Me.columnP11 = New Global.System.Data.DataColumn("P11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP11)
            Me.columnP12 = New Global.System.Data.DataColumn("P12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP12)
            Me.columnP13 = New Global.System.Data.DataColumn("P13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP13)
            Me.columnP14 = New Global.System.Data.DataColumn("P14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP14)
            Me.columnP15 = New Global.System.Data.DataColumn("P15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP15)
            Me.columnP16 = New Global.System.Data.DataColumn("P16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP16)
            Me.columnP17 = New Global.System.Data.DataColumn("P17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP17)
            Me.columnP18 = New Global.System.Data.DataColumn("P18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP18)
            Me.columnP19 = New Global.System.Data.DataColumn("P19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP19)
            Me.columnP20 = New Global.System.Data.DataColumn("P20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP20)
            Me.columnP21 = New Global.System.Data.DataColumn("P21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP21)
            Me.columnP22 = New Global.System.Data.DataColumn("P22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP22)
            Me.columnP23 = New Global.System.Data.DataColumn("P23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP23)
            Me.columnP24 = New Global.System.Data.DataColumn("P24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP24)
            Me.columnP25 = New Global.System.Data.DataColumn("P25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP25)
            Me.columnP26 = New Global.System.Data.DataColumn("P26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP26)
            Me.columnP27 = New Global.System.Data.DataColumn("P27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP27)
            Me.columnP28 = New Global.System.Data.DataColumn("P28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP28)
            Me.columnP29 = New Global.System.Data.DataColumn("P29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP29)
            Me.columnP30 = New Global.System.Data.DataColumn("P30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP30)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndSlave1, Me.columnIndSlave2}, true))
            Me.columnIDMaster.MaxLength = 10
            Me.columnIndSlave1.AllowDBNull = false
            Me.columnIndSlave2.AllowDBNull = false
            Me.columnMatricola.MaxLength = 10
            Me.columnRevFW.MaxLength = 20
            Me.columnLocazione.MaxLength = 30
            Me.columnP01.MaxLength = 4000
            Me.columnP02.MaxLength = 4000
            Me.columnP03.MaxLength = 4000
            Me.columnP04.MaxLength = 4000
            Me.columnP05.MaxLength = 4000
            Me.columnP06.MaxLength = 4000
            Me.columnP07.MaxLength = 4000
            Me.columnP08.MaxLength = 4000
            Me.columnP09.MaxLength = 4000
            Me.columnP10.MaxLength = 4000
            Me.columnP11.MaxLength = 4000
            Me.columnP12.MaxLength = 4000
            Me.columnP13.MaxLength = 4000
            Me.columnP14.MaxLength = 4000
            Me.columnP15.MaxLength = 4000
            Me.columnP16.MaxLength = 4000
            Me.columnP17.MaxLength = 4000
            Me.columnP18.MaxLength = 4000
            Me.columnP19.MaxLength = 4000
            Me.columnP20.MaxLength = 4000
            Me.columnP21.MaxLength = 4000
            Me.columnP22.MaxLength = 4000
            Me.columnP23.MaxLength = 4000
            Me.columnP24.MaxLength = 4000
            Me.columnP25.MaxLength = 4000
            Me.columnP26.MaxLength = 4000
            Me.columnP27.MaxLength = 4000
            Me.columnP28.MaxLength = 4000
            Me.columnP29.MaxLength = 4000
            Me.columnP30.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabDegasatoreRow() As TabDegasatoreRow
            Return CType(Me.NewRow,TabDegasatoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabDegasatoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabDegasatoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabDegasatoreRowChangedEvent) Is Nothing) Then
                RaiseEvent TabDegasatoreRowChanged(Me, New TabDegasatoreRowChangeEvent(CType(e.Row,TabDegasatoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabDegasatoreRowChangingEvent) Is Nothing) Then
                RaiseEvent TabDegasatoreRowChanging(Me, New TabDegasatoreRowChangeEvent(CType(e.Row,TabDegasatoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabDegasatoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabDegasatoreRowDeleted(Me, New TabDegasatoreRowChangeEvent(CType(e.Row,TabDegasatoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabDegasatoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabDegasatoreRowDeleting(Me, New TabDegasatoreRowChangeEvent(CType(e.Row,TabDegasatoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabDegasatoreRow(ByVal row As TabDegasatoreRow)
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
            attribute2.FixedValue = "TabDegasatoreDataTable"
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
    Partial Public Class TabDegasatoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabDegasatore As TabDegasatoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabDegasatore = CType(Me.Table,TabDegasatoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave1() As Short
            Get
                Return CType(Me(Me.tableTabDegasatore.IndSlave1Column),Short)
            End Get
            Set
                Me(Me.tableTabDegasatore.IndSlave1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave2() As Short
            Get
                Return CType(Me(Me.tableTabDegasatore.IndSlave2Column),Short)
            End Get
            Set
                Me(Me.tableTabDegasatore.IndSlave2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.MatricolaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreConfig() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.ContatoreConfigColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreConfig' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.ContatoreConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RevFW() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.RevFWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RevFW' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.RevFWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Locazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.LocazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Locazione' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.LocazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P01() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P01' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P02() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P02' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P03() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P03' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P04() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P04' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P05() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P05' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P06() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P06' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P07() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P07' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P08() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P08' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P09() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P09' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P10' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P11' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P12() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P12' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P13() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P13' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P14() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P14' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P15() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P15' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P16() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P16' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P17() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P17' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P18() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P18' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P19() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P19' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P20() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P20' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P21() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P21' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P22() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P22' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P23() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P23' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P24() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P24' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P25() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P25' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P26() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P26' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P27() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P27' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P28() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P28' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P29() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P29' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P30() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabDegasatore.P30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P30' nella tabella 'TabDegasatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabDegasatore.P30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabDegasatore.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabDegasatore.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreConfigNull() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.ContatoreConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreConfigNull()
            Me(Me.tableTabDegasatore.ContatoreConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRevFWNull() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.RevFWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRevFWNull()
            Me(Me.tableTabDegasatore.RevFWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.LocazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocazioneNull()
            Me(Me.tableTabDegasatore.LocazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP01Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP01Null()
            Me(Me.tableTabDegasatore.P01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP02Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP02Null()
            Me(Me.tableTabDegasatore.P02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP03Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP03Null()
            Me(Me.tableTabDegasatore.P03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP04Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP04Null()
            Me(Me.tableTabDegasatore.P04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP05Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP05Null()
            Me(Me.tableTabDegasatore.P05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP06Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP06Null()
            Me(Me.tableTabDegasatore.P06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP07Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP07Null()
            Me(Me.tableTabDegasatore.P07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP08Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP08Null()
            Me(Me.tableTabDegasatore.P08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP09Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP09Null()
            Me(Me.tableTabDegasatore.P09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP10Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP10Null()
            Me(Me.tableTabDegasatore.P10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP11Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP11Null()
            Me(Me.tableTabDegasatore.P11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP12Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP12Null()
            Me(Me.tableTabDegasatore.P12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP13Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP13Null()
            Me(Me.tableTabDegasatore.P13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP14Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP14Null()
            Me(Me.tableTabDegasatore.P14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP15Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP15Null()
            Me(Me.tableTabDegasatore.P15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP16Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP16Null()
            Me(Me.tableTabDegasatore.P16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP17Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP17Null()
            Me(Me.tableTabDegasatore.P17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP18Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP18Null()
            Me(Me.tableTabDegasatore.P18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP19Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP19Null()
            Me(Me.tableTabDegasatore.P19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP20Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP20Null()
            Me(Me.tableTabDegasatore.P20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP21Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP21Null()
            Me(Me.tableTabDegasatore.P21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP22Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP22Null()
            Me(Me.tableTabDegasatore.P22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP23Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP23Null()
            Me(Me.tableTabDegasatore.P23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP24Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP24Null()
            Me(Me.tableTabDegasatore.P24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP25Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP25Null()
            Me(Me.tableTabDegasatore.P25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP26Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP26Null()
            Me(Me.tableTabDegasatore.P26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP27Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP27Null()
            Me(Me.tableTabDegasatore.P27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP28Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP28Null()
            Me(Me.tableTabDegasatore.P28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP29Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP29Null()
            Me(Me.tableTabDegasatore.P29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP30Null() As Boolean
            Return Me.IsNull(Me.tableTabDegasatore.P30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP30Null()
            Me(Me.tableTabDegasatore.P30Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabDegasatoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TabDegasatoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TabDegasatoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TabDegasatoreRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub TabDegasatoreRowChangeEventHandler(ByVal sender As Object, ByVal e As TabDegasatoreRowChangeEvent)
End Class
