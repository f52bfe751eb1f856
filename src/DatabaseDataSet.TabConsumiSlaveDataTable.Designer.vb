Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TabConsumiSlaveDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabConsumiSlaveRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnDataOra As Global.System.Data.DataColumn
        
        Private columnIndSlave As Global.System.Data.DataColumn
        
        Private columnMatricola As Global.System.Data.DataColumn
        
        Private columnLocazione As Global.System.Data.DataColumn
        
        Private columnInquilino As Global.System.Data.DataColumn
        
        Private columnNumSerieCont1 As Global.System.Data.DataColumn
        
        Private columnNumSerieCont2 As Global.System.Data.DataColumn
        
        Private columnAllarmi As Global.System.Data.DataColumn
        
        Private columnEnRisc As Global.System.Data.DataColumn
        
        Private columnEnRaff As Global.System.Data.DataColumn
        
        Private columnConsumoAcquaCalda As Global.System.Data.DataColumn
        
        Private columnConsumoAcquaFredda As Global.System.Data.DataColumn
        
        Private columnConsumoAcqua3 As Global.System.Data.DataColumn
        
        Private columnPortataTot As Global.System.Data.DataColumn
        
        Private columnTempMandata As Global.System.Data.DataColumn
        
        Private columnTempRitorno As Global.System.Data.DataColumn
        
        Private columnTempRiscSet As Global.System.Data.DataColumn
        
        Private columnTempRiscEff As Global.System.Data.DataColumn
        
        Private columnTempAmbSet As Global.System.Data.DataColumn
        
        Private columnTempAmbEff As Global.System.Data.DataColumn
        
        Private columnTempEst As Global.System.Data.DataColumn
        
        Private columnCiclo As Global.System.Data.DataColumn
        
        Private columnAperturaMix As Global.System.Data.DataColumn
        
        Private columnTA As Global.System.Data.DataColumn
        
        Private columnStagione As Global.System.Data.DataColumn
        
        Private columnPotenza As Global.System.Data.DataColumn
        
        Private columnTempoRisc As Global.System.Data.DataColumn
        
        Private columnTempoSanit As Global.System.Data.DataColumn
        
        Private columnFlags As Global.System.Data.DataColumn
        
        Private columnPortataIst As Global.System.Data.DataColumn
        
        Private columnTempAmbSet_Z2 As Global.System.Data.DataColumn
        
        Private columnTempAmbEff_Z2 As Global.System.Data.DataColumn
        
        Private columnCiclo_Z2 As Global.System.Data.DataColumn
        
        Private columnTA_Z2 As Global.System.Data.DataColumn
        
        Private columnFlags2 As Global.System.Data.DataColumn
        
        Private columnFlags1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabConsumiSlave"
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
        Public ReadOnly Property DataOraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataOra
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
        Public ReadOnly Property LocazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InquilinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInquilino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumSerieCont1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSerieCont1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumSerieCont2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSerieCont2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllarmiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllarmi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnRiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnRisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnRaffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnRaff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsumoAcquaCaldaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumoAcquaCalda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsumoAcquaFreddaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumoAcquaFredda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsumoAcqua3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumoAcqua3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortataTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortataTot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempMandataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempMandata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempRitornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempRitorno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempRiscSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempRiscSet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempRiscEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempRiscEff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAmbSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAmbSet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAmbEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAmbEff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempEst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CicloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCiclo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AperturaMixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAperturaMix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StagioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStagione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PotenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempoRiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempoRisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempoSanitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempoSanit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortataIstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortataIst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAmbSet_Z2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAmbSet_Z2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAmbEff_Z2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAmbEff_Z2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ciclo_Z2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCiclo_Z2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TA_Z2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTA_Z2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Flags2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlags2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Flags1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlags1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabConsumiSlaveRow
            Get
                Return CType(Me.Rows(index),TabConsumiSlaveRow)
            End Get
        End Property
        
        Public Event TabConsumiSlaveRowChanging As TabConsumiSlaveRowChangeEventHandler
        
        Public Event TabConsumiSlaveRowChanged As TabConsumiSlaveRowChangeEventHandler
        
        Public Event TabConsumiSlaveRowDeleting As TabConsumiSlaveRowChangeEventHandler
        
        Public Event TabConsumiSlaveRowDeleted As TabConsumiSlaveRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabConsumiSlaveRow(ByVal row As TabConsumiSlaveRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabConsumiSlaveRow( _
                    ByVal IDMaster As String,  _
                    ByVal DataOra As Date,  _
                    ByVal IndSlave As Short,  _
                    ByVal Matricola As String,  _
                    ByVal Locazione As String,  _
                    ByVal Inquilino As String,  _
                    ByVal NumSerieCont1 As String,  _
                    ByVal NumSerieCont2 As String,  _
                    ByVal Allarmi As Long,  _
                    ByVal EnRisc As Long,  _
                    ByVal EnRaff As Long,  _
                    ByVal ConsumoAcquaCalda As Long,  _
                    ByVal ConsumoAcquaFredda As Long,  _
                    ByVal ConsumoAcqua3 As Long,  _
                    ByVal PortataTot As Double,  _
                    ByVal TempMandata As Single,  _
                    ByVal TempRitorno As Single,  _
                    ByVal TempRiscSet As Single,  _
                    ByVal TempRiscEff As Single,  _
                    ByVal TempAmbSet As Single,  _
                    ByVal TempAmbEff As Single,  _
                    ByVal TempEst As Single,  _
                    ByVal Ciclo As Byte,  _
                    ByVal AperturaMix As Byte,  _
                    ByVal TA As Byte,  _
                    ByVal Stagione As Byte,  _
                    ByVal Potenza As Double,  _
                    ByVal TempoRisc As String,  _
                    ByVal TempoSanit As String,  _
                    ByVal Flags As Byte,  _
                    ByVal PortataIst As Double,  _
                    ByVal TempAmbSet_Z2 As Single,  _
                    ByVal TempAmbEff_Z2 As Single,  _
                    ByVal Ciclo_Z2 As Byte,  _
                    ByVal TA_Z2 As Byte,  _
                    ByVal Flags2 As Byte,  _
                    ByVal Flags1 As Byte) As TabConsumiSlaveRow
            Dim rowTabConsumiSlaveRow As TabConsumiSlaveRow = CType(Me.NewRow,TabConsumiSlaveRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, DataOra, IndSlave, Matricola, Locazione, Inquilino, NumSerieCont1, NumSerieCont2, Allarmi, EnRisc, EnRaff, ConsumoAcquaCalda, ConsumoAcquaFredda, ConsumoAcqua3, PortataTot, TempMandata, TempRitorno, TempRiscSet, TempRiscEff, TempAmbSet, TempAmbEff, TempEst, Ciclo, AperturaMix, TA, Stagione, Potenza, TempoRisc, TempoSanit, Flags, PortataIst, TempAmbSet_Z2, TempAmbEff_Z2, Ciclo_Z2, TA_Z2, Flags2, Flags1}
            rowTabConsumiSlaveRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabConsumiSlaveRow)
            Return rowTabConsumiSlaveRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDataOraIndSlave(ByVal DataOra As Date, ByVal IndSlave As Short) As TabConsumiSlaveRow
            Return CType(Me.Rows.Find(New Object() {DataOra, IndSlave}),TabConsumiSlaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabConsumiSlaveDataTable = CType(MyBase.Clone,TabConsumiSlaveDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabConsumiSlaveDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnDataOra = MyBase.Columns("DataOra")
            Me.columnIndSlave = MyBase.Columns("IndSlave")
            Me.columnMatricola = MyBase.Columns("Matricola")
            Me.columnLocazione = MyBase.Columns("Locazione")
            Me.columnInquilino = MyBase.Columns("Inquilino")
            Me.columnNumSerieCont1 = MyBase.Columns("NumSerieCont1")
            Me.columnNumSerieCont2 = MyBase.Columns("NumSerieCont2")
            Me.columnAllarmi = MyBase.Columns("Allarmi")
            Me.columnEnRisc = MyBase.Columns("EnRisc")
            Me.columnEnRaff = MyBase.Columns("EnRaff")
            Me.columnConsumoAcquaCalda = MyBase.Columns("ConsumoAcquaCalda")
            Me.columnConsumoAcquaFredda = MyBase.Columns("ConsumoAcquaFredda")
            Me.columnConsumoAcqua3 = MyBase.Columns("ConsumoAcqua3")
            Me.columnPortataTot = MyBase.Columns("PortataTot")
            Me.columnTempMandata = MyBase.Columns("TempMandata")
            Me.columnTempRitorno = MyBase.Columns("TempRitorno")
            Me.columnTempRiscSet = MyBase.Columns("TempRiscSet")
            Me.columnTempRiscEff = MyBase.Columns("TempRiscEff")
            Me.columnTempAmbSet = MyBase.Columns("TempAmbSet")
            Me.columnTempAmbEff = MyBase.Columns("TempAmbEff")
            Me.columnTempEst = MyBase.Columns("TempEst")
            Me.columnCiclo = MyBase.Columns("Ciclo")
            Me.columnAperturaMix = MyBase.Columns("AperturaMix")
            Me.columnTA = MyBase.Columns("TA")
            Me.columnStagione = MyBase.Columns("Stagione")
            Me.columnPotenza = MyBase.Columns("Potenza")
            Me.columnTempoRisc = MyBase.Columns("TempoRisc")
            Me.columnTempoSanit = MyBase.Columns("TempoSanit")
            Me.columnFlags = MyBase.Columns("Flags")
            Me.columnPortataIst = MyBase.Columns("PortataIst")
            Me.columnTempAmbSet_Z2 = MyBase.Columns("TempAmbSet_Z2")
            Me.columnTempAmbEff_Z2 = MyBase.Columns("TempAmbEff_Z2")
            Me.columnCiclo_Z2 = MyBase.Columns("Ciclo_Z2")
            Me.columnTA_Z2 = MyBase.Columns("TA_Z2")
            Me.columnFlags2 = MyBase.Columns("Flags2")
            Me.columnFlags1 = MyBase.Columns("Flags1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnDataOra = New Global.System.Data.DataColumn("DataOra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOra)
            Me.columnIndSlave = New Global.System.Data.DataColumn("IndSlave", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave)
            Me.columnMatricola = New Global.System.Data.DataColumn("Matricola", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricola)
            Me.columnLocazione = New Global.System.Data.DataColumn("Locazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocazione)
            Me.columnInquilino = New Global.System.Data.DataColumn("Inquilino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInquilino)
            Me.columnNumSerieCont1 = New Global.System.Data.DataColumn("NumSerieCont1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSerieCont1)
            Me.columnNumSerieCont2 = New Global.System.Data.DataColumn("NumSerieCont2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSerieCont2)
            Me.columnAllarmi = New Global.System.Data.DataColumn("Allarmi", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllarmi)
            Me.columnEnRisc = New Global.System.Data.DataColumn("EnRisc", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnRisc)
            Me.columnEnRaff = New Global.System.Data.DataColumn("EnRaff", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnRaff)
            Me.columnConsumoAcquaCalda = New Global.System.Data.DataColumn("ConsumoAcquaCalda", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumoAcquaCalda)
            Me.columnConsumoAcquaFredda = New Global.System.Data.DataColumn("ConsumoAcquaFredda", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumoAcquaFredda)
            Me.columnConsumoAcqua3 = New Global.System.Data.DataColumn("ConsumoAcqua3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumoAcqua3)
            Me.columnPortataTot = New Global.System.Data.DataColumn("PortataTot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortataTot)
            Me.columnTempMandata = New Global.System.Data.DataColumn("TempMandata", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempMandata)
            Me.columnTempRitorno = New Global.System.Data.DataColumn("TempRitorno", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempRitorno)
            Me.columnTempRiscSet = New Global.System.Data.DataColumn("TempRiscSet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempRiscSet)
            Me.columnTempRiscEff = New Global.System.Data.DataColumn("TempRiscEff", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempRiscEff)
            Me.columnTempAmbSet = New Global.System.Data.DataColumn("TempAmbSet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAmbSet)
            Me.columnTempAmbEff = New Global.System.Data.DataColumn("TempAmbEff", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAmbEff)
            Me.columnTempEst = New Global.System.Data.DataColumn("TempEst", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempEst)
            Me.columnCiclo = New Global.System.Data.DataColumn("Ciclo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCiclo)
            Me.columnAperturaMix = New Global.System.Data.DataColumn("AperturaMix", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAperturaMix)
            Me.columnTA = New Global.System.Data.DataColumn("TA", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTA)
            Me.columnStagione = New Global.System.Data.DataColumn("Stagione", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStagione)
            Me.columnPotenza = New Global.System.Data.DataColumn("Potenza", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotenza)
            Me.columnTempoRisc = New Global.System.Data.DataColumn("TempoRisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempoRisc)
            Me.columnTempoSanit = New Global.System.Data.DataColumn("TempoSanit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempoSanit)
            Me.columnFlags = New Global.System.Data.DataColumn("Flags", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlags)
            Me.columnPortataIst = New Global.System.Data.DataColumn("PortataIst", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortataIst)
            Me.columnTempAmbSet_Z2 = New Global.System.Data.DataColumn("TempAmbSet_Z2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAmbSet_Z2)
            Me.columnTempAmbEff_Z2 = New Global.System.Data.DataColumn("TempAmbEff_Z2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAmbEff_Z2)
            Me.columnCiclo_Z2 = New Global.System.Data.DataColumn("Ciclo_Z2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCiclo_Z2)
            Me.columnTA_Z2 = New Global.System.Data.DataColumn("TA_Z2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTA_Z2)
            Me.columnFlags2 = New Global.System.Data.DataColumn("Flags2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlags2)
            Me.columnFlags1 = New Global.System.Data.DataColumn("Flags1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlags1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDataOra, Me.columnIndSlave}, true))
            Me.columnIDMaster.MaxLength = 100
            Me.columnDataOra.AllowDBNull = false
            Me.columnIndSlave.AllowDBNull = false
            Me.columnMatricola.MaxLength = 100
            Me.columnLocazione.MaxLength = 100
            Me.columnInquilino.MaxLength = 100
            Me.columnNumSerieCont1.MaxLength = 100
            Me.columnNumSerieCont2.MaxLength = 100
            Me.columnTempoRisc.MaxLength = 100
            Me.columnTempoSanit.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabConsumiSlaveRow() As TabConsumiSlaveRow
            Return CType(Me.NewRow,TabConsumiSlaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabConsumiSlaveRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabConsumiSlaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabConsumiSlaveRowChangedEvent) Is Nothing) Then
                RaiseEvent TabConsumiSlaveRowChanged(Me, New TabConsumiSlaveRowChangeEvent(CType(e.Row,TabConsumiSlaveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabConsumiSlaveRowChangingEvent) Is Nothing) Then
                RaiseEvent TabConsumiSlaveRowChanging(Me, New TabConsumiSlaveRowChangeEvent(CType(e.Row,TabConsumiSlaveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabConsumiSlaveRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabConsumiSlaveRowDeleted(Me, New TabConsumiSlaveRowChangeEvent(CType(e.Row,TabConsumiSlaveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabConsumiSlaveRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabConsumiSlaveRowDeleting(Me, New TabConsumiSlaveRowChangeEvent(CType(e.Row,TabConsumiSlaveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabConsumiSlaveRow(ByVal row As TabConsumiSlaveRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
