Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class TabVaporeFotoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabVaporeFotoRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnIndSlave1 = New Global.System.Data.DataColumn("IndSlave1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave1)
            Me.columnIndSlave2 = New Global.System.Data.DataColumn("IndSlave2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave2)
            Me.columnDataOra = New Global.System.Data.DataColumn("DataOra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOra)
            Me.columnMatricola = New Global.System.Data.DataColumn("Matricola", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricola)
            Me.columnAllarmiL = New Global.System.Data.DataColumn("AllarmiL", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllarmiL)
            Me.columnAllarmiM = New Global.System.Data.DataColumn("AllarmiM", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllarmiM)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndSlave1, Me.columnIndSlave2, Me.columnDataOra, Me.columnAllarmiL, Me.columnAllarmiM}, true))
            Me.columnIDMaster.MaxLength = 10
            Me.columnIndSlave1.AllowDBNull = false
            Me.columnIndSlave2.AllowDBNull = false
            Me.columnDataOra.AllowDBNull = false
            Me.columnMatricola.MaxLength = 10
            Me.columnAllarmiL.AllowDBNull = false
            Me.columnAllarmiM.AllowDBNull = false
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTabVaporeFotoRow() As TabVaporeFotoRow
            Return CType(Me.NewRow,TabVaporeFotoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabVaporeFotoRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabVaporeFotoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabVaporeFotoRowChangedEvent) Is Nothing) Then
                RaiseEvent TabVaporeFotoRowChanged(Me, New TabVaporeFotoRowChangeEvent(CType(e.Row,TabVaporeFotoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabVaporeFotoRowChangingEvent) Is Nothing) Then
                RaiseEvent TabVaporeFotoRowChanging(Me, New TabVaporeFotoRowChangeEvent(CType(e.Row,TabVaporeFotoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabVaporeFotoRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabVaporeFotoRowDeleted(Me, New TabVaporeFotoRowChangeEvent(CType(e.Row,TabVaporeFotoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabVaporeFotoRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabVaporeFotoRowDeleting(Me, New TabVaporeFotoRowChangeEvent(CType(e.Row,TabVaporeFotoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTabVaporeFotoRow(ByVal row As TabVaporeFotoRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "TabVaporeFotoDataTable"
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
    Partial Public Class TabAnagraficaMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabAnagraficaMaster As TabAnagraficaMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabAnagraficaMaster = CType(Me.Table,TabAnagraficaMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Return CType(Me(Me.tableTabAnagraficaMaster.IDMasterColumn),String)
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoMaster() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.TipoMasterColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoMaster' nella tabella 'TabAnagraficaMaster' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.TipoMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                If Me.IsMatricolaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.MatricolaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MatricolaOLD() As String
            Get
                If Me.IsMatricolaOLDNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.MatricolaOLDColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.MatricolaOLDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FW() As String
            Get
                If Me.IsFWNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.FWColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.FWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataOra() As String
            Get
                If Me.IsDataOraNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.DataOraColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.DataOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                If Me.IsDescrizioneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.DescrizioneColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                If Me.IsIndirizzoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.IndirizzoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Citta() As String
            Get
                If Me.IsCittaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.CittaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.CittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                If Me.IsProvinciaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.ProvinciaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nazione() As String
            Get
                If Me.IsNazioneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.NazioneColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.NazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                If Me.IsNoteNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.NoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumTelMaster() As String
            Get
                If Me.IsNumTelMasterNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.NumTelMasterColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.NumTelMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumTelSMS() As String
            Get
                If Me.IsNumTelSMSNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.NumTelSMSColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.NumTelSMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS1() As String
            Get
                If Me.IsSMS1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.SMS1Column),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.SMS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS2() As String
            Get
                If Me.IsSMS2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.SMS2Column),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.SMS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS3() As String
            Get
                If Me.IsSMS3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.SMS3Column),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.SMS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS4() As String
            Get
                If Me.IsSMS4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.SMS4Column),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.SMS4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS5() As String
            Get
                If Me.IsSMS5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabAnagraficaMaster.SMS5Column),String)
                End If
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.SMS5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AbilChiamate() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.AbilChiamateColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AbilChiamate' nella tabella 'TabAnagraficaMaster' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.AbilChiamateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataInst() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.DataInstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInst' nella tabella 'TabAnagraficaMaster' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.DataInstColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
