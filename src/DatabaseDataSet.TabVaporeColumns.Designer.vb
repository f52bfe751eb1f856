Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabVaporeDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabVaporeRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabVaporeRow
            Get
                Return CType(Me.Rows(index),TabVaporeRow)
            End Get
        End Property
        
        Public Event TabVaporeRowChanging As TabVaporeRowChangeEventHandler
        
        Public Event TabVaporeRowChanged As TabVaporeRowChangeEventHandler
        
        Public Event TabVaporeRowDeleting As TabVaporeRowChangeEventHandler
        
        Public Event TabVaporeRowDeleted As TabVaporeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabVaporeRow(ByVal row As TabVaporeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabVaporeRow( _
                    ByVal IDMaster As String,  _
                    ByVal IndSlave1 As Short,  _
                    ByVal IndSlave2 As Short,  _
                    ByVal Matricola As String,  _
                    ByVal ContatoreConfig As Long,  _
                    ByVal RevFW As String,  _
                    ByVal Locazione As String,  _
                    ByVal P01 As String,  _
                    ByVal P02 As String,  _
                    ByVal P03 As String,  _
                    ByVal P04 As String,  _
                    ByVal P05 As String,  _
                    ByVal P06 As String,  _
                    ByVal P07 As String,  _
                    ByVal P08 As String,  _
                    ByVal P09 As String,  _
                    ByVal P10 As String,  _
                    ByVal P11 As String,  _
                    ByVal P12 As String,  _
                    ByVal P13 As String,  _
                    ByVal P14 As String,  _
                    ByVal P15 As String,  _
                    ByVal P16 As String,  _
                    ByVal P17 As String,  _
                    ByVal P18 As String,  _
                    ByVal P19 As String,  _
                    ByVal P20 As String,  _
                    ByVal P21 As String,  _
                    ByVal P22 As String,  _
                    ByVal P23 As String,  _
                    ByVal P24 As String,  _
                    ByVal P25 As String,  _
                    ByVal P26 As String,  _
                    ByVal P27 As String,  _
                    ByVal P28 As String,  _
                    ByVal P29 As String,  _
                    ByVal P30 As String,  _
                    ByVal P31 As String,  _
                    ByVal P32 As String,  _
                    ByVal P33 As String,  _
                    ByVal P34 As String,  _
                    ByVal P35 As String,  _
                    ByVal P36 As String,  _
                    ByVal P37 As String,  _
                    ByVal P38 As String,  _
                    ByVal P39 As String,  _
                    ByVal P40 As String,  _
                    ByVal P41 As String,  _
                    ByVal P42 As String,  _
                    ByVal P43 As String,  _
                    ByVal P44 As String,  _
                    ByVal P45 As String,  _
                    ByVal P46 As String,  _
                    ByVal P47 As String,  _
                    ByVal P48 As String,  _
                    ByVal P49 As String,  _
                    ByVal P50 As String,  _
                    ByVal P51 As String,  _
                    ByVal P52 As String,  _
                    ByVal P53 As String,  _
                    ByVal P54 As String,  _
                    ByVal P55 As String,  _
                    ByVal P56 As String,  _
                    ByVal P57 As String,  _
                    ByVal P58 As String,  _
                    ByVal P59 As String,  _
                    ByVal P60 As String) As TabVaporeRow
            Dim rowTabVaporeRow As TabVaporeRow = CType(Me.NewRow,TabVaporeRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, IndSlave1, IndSlave2, Matricola, ContatoreConfig, RevFW, Locazione, P01, P02, P03, P04, P05, P06, P07, P08, P09, P10, P11, P12, P13, P14, P15, P16, P17, P18, P19, P20, P21, P22, P23, P24, P25, P26, P27, P28, P29, P30, P31, P32, P33, P34, P35, P36, P37, P38, P39, P40, P41, P42, P43, P44, P45, P46, P47, P48, P49, P50, P51, P52, P53, P54, P55, P56, P57, P58, P59, P60}
            rowTabVaporeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabVaporeRow)
            Return rowTabVaporeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIndSlave1IndSlave2(ByVal IndSlave1 As Short, ByVal IndSlave2 As Short) As TabVaporeRow
            Return CType(Me.Rows.Find(New Object() {IndSlave1, IndSlave2}),TabVaporeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabVaporeDataTable = CType(MyBase.Clone,TabVaporeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabVaporeDataTable()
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
            Me.columnP31 = New Global.System.Data.DataColumn("P31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP31)
            Me.columnP32 = New Global.System.Data.DataColumn("P32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP32)
            Me.columnP33 = New Global.System.Data.DataColumn("P33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP33)
            Me.columnP34 = New Global.System.Data.DataColumn("P34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP34)
            Me.columnP35 = New Global.System.Data.DataColumn("P35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP35)
            Me.columnP36 = New Global.System.Data.DataColumn("P36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP36)
            Me.columnP37 = New Global.System.Data.DataColumn("P37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP37)
            Me.columnP38 = New Global.System.Data.DataColumn("P38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP38)
            Me.columnP39 = New Global.System.Data.DataColumn("P39", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP39)
            Me.columnP40 = New Global.System.Data.DataColumn("P40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP40)
            Me.columnP41 = New Global.System.Data.DataColumn("P41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP41)
            Me.columnP42 = New Global.System.Data.DataColumn("P42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP42)
            Me.columnP43 = New Global.System.Data.DataColumn("P43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP43)
            Me.columnP44 = New Global.System.Data.DataColumn("P44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP44)
            Me.columnP45 = New Global.System.Data.DataColumn("P45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP45)
            Me.columnP46 = New Global.System.Data.DataColumn("P46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP46)
            Me.columnP47 = New Global.System.Data.DataColumn("P47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP47)
            Me.columnP48 = New Global.System.Data.DataColumn("P48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP48)
            Me.columnP49 = New Global.System.Data.DataColumn("P49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP49)
            Me.columnP50 = New Global.System.Data.DataColumn("P50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP50)
            Me.columnP51 = New Global.System.Data.DataColumn("P51", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP51)
            Me.columnP52 = New Global.System.Data.DataColumn("P52", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP52)
            Me.columnP53 = New Global.System.Data.DataColumn("P53", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP53)
            Me.columnP54 = New Global.System.Data.DataColumn("P54", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP54)
            Me.columnP55 = New Global.System.Data.DataColumn("P55", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP55)
            Me.columnP56 = New Global.System.Data.DataColumn("P56", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP56)
            Me.columnP57 = New Global.System.Data.DataColumn("P57", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP57)
            Me.columnP58 = New Global.System.Data.DataColumn("P58", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP58)
            Me.columnP59 = New Global.System.Data.DataColumn("P59", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP59)
            Me.columnP60 = New Global.System.Data.DataColumn("P60", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP60)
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
            Me.columnP31.MaxLength = 4000
            Me.columnP32.MaxLength = 4000
            Me.columnP33.MaxLength = 4000
            Me.columnP34.MaxLength = 4000
            Me.columnP35.MaxLength = 4000
            Me.columnP36.MaxLength = 4000
            Me.columnP37.MaxLength = 4000
            Me.columnP38.MaxLength = 4000
            Me.columnP39.MaxLength = 4000
            Me.columnP40.MaxLength = 4000
            Me.columnP41.MaxLength = 4000
            Me.columnP42.MaxLength = 4000
            Me.columnP43.MaxLength = 4000
            Me.columnP44.MaxLength = 4000
            Me.columnP45.MaxLength = 4000
            Me.columnP46.MaxLength = 4000
            Me.columnP47.MaxLength = 4000
            Me.columnP48.MaxLength = 4000
            Me.columnP49.MaxLength = 4000
            Me.columnP50.MaxLength = 4000
            Me.columnP51.MaxLength = 4000
            Me.columnP52.MaxLength = 4000
            Me.columnP53.MaxLength = 4000
            Me.columnP54.MaxLength = 4000
            Me.columnP55.MaxLength = 4000
            Me.columnP56.MaxLength = 4000
            Me.columnP57.MaxLength = 4000
            Me.columnP58.MaxLength = 4000
            Me.columnP59.MaxLength = 4000
            Me.columnP60.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabVaporeRow() As TabVaporeRow
            Return CType(Me.NewRow,TabVaporeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabVaporeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabVaporeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TabVaporeRowChanged(Me, New TabVaporeRowChangeEvent(CType(e.Row,TabVaporeRow), e.Action))
        End Sub
        
    End Class
    
End Class
