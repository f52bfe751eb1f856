Partial Public Class DataSetDrarador
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TabMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabMasterRow)
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnMatricola As Global.System.Data.DataColumn
        
        Private columnFW As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnOra As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCitta As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnNazione As Global.System.Data.DataColumn
        
        Private columnSondaExt As Global.System.Data.DataColumn
        
        Private columnBusRadio As Global.System.Data.DataColumn
        
        Private columnIO As Global.System.Data.DataColumn
        
        Private columnNumTelPC As Global.System.Data.DataColumn
        
        Private columnNumTelMaster As Global.System.Data.DataColumn
        
        Private columnNumTelSMS As Global.System.Data.DataColumn
        
        Private columnAbilChiamate As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnNumLitri1 As Global.System.Data.DataColumn
        
        Private columnNumLitri2 As Global.System.Data.DataColumn
        
        Private columnNumLitri3 As Global.System.Data.DataColumn
        
        Private columnNumLitri4 As Global.System.Data.DataColumn
        
        Private columnNomeIn1 As Global.System.Data.DataColumn
        
        Private columnNomeIn2 As Global.System.Data.DataColumn
        
        Private columnNomeIn3 As Global.System.Data.DataColumn
        
        Private columnNomeIn4 As Global.System.Data.DataColumn
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnStato As Global.System.Data.DataColumn
        
        Private columnMatricolaOLD As Global.System.Data.DataColumn
        
        Private columnSMS1 As Global.System.Data.DataColumn
        
        Private columnSMS2 As Global.System.Data.DataColumn
        
        Private columnSMS3 As Global.System.Data.DataColumn
        
        Private columnSMS4 As Global.System.Data.DataColumn
        
        Private columnSMS5 As Global.System.Data.DataColumn
        
        Private columnContatore As Global.System.Data.DataColumn
        
        Private columnPotereCalorifico As Global.System.Data.DataColumn
        
        Private columnRendimento As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabMaster"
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
        Public ReadOnly Property FWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SondaExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSondaExt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusRadioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusRadio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumTelPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTelPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumTelMasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTelMaster
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumTelSMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTelSMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AbilChiamateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbilChiamate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumLitri1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumLitri1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumLitri2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumLitri2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumLitri3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumLitri3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumLitri4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumLitri4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeIn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeIn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeIn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeIn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeIn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeIn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeIn4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeIn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDMasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDMaster
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MatricolaOLDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatricolaOLD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMS3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMS4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMS4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMS5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMS5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PotereCalorificoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotereCalorifico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RendimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRendimento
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabMasterRow
            Get
                Return CType(Me.Rows(index),TabMasterRow)
            End Get
        End Property
        
        Public Event TabMasterRowChanging As TabMasterRowChangeEventHandler
        
        Public Event TabMasterRowChanged As TabMasterRowChangeEventHandler
        
        Public Event TabMasterRowDeleting As TabMasterRowChangeEventHandler
        
        Public Event TabMasterRowDeleted As TabMasterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabMasterRow(ByVal row As TabMasterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabMasterRow( _
                    ByVal Numero As Short,  _
                    ByVal Matricola As String,  _
                    ByVal FW As String,  _
                    ByVal Data As Date,  _
                    ByVal Ora As String,  _
                    ByVal Descrizione As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal Citta As String,  _
                    ByVal Provincia As String,  _
                    ByVal Nazione As String,  _
                    ByVal SondaExt As Short,  _
                    ByVal BusRadio As Short,  _
                    ByVal IO As Short,  _
                    ByVal NumTelPC As String,  _
                    ByVal NumTelMaster As String,  _
                    ByVal NumTelSMS As String,  _
                    ByVal AbilChiamate As Short,  _
                    ByVal Note As String,  _
                    ByVal NumLitri1 As Short,  _
                    ByVal NumLitri2 As Short,  _
                    ByVal NumLitri3 As Short,  _
                    ByVal NumLitri4 As Short,  _
                    ByVal NomeIn1 As String,  _
                    ByVal NomeIn2 As String,  _
                    ByVal NomeIn3 As String,  _
                    ByVal NomeIn4 As String,  _
                    ByVal IDMaster As String,  _
                    ByVal Stato As Short,  _
                    ByVal MatricolaOLD As String,  _
                    ByVal SMS1 As String,  _
                    ByVal SMS2 As String,  _
                    ByVal SMS3 As String,  _
                    ByVal SMS4 As String,  _
                    ByVal SMS5 As String,  _
                    ByVal Contatore As Integer,  _
                    ByVal PotereCalorifico As Single,  _
                    ByVal Rendimento As Single) As TabMasterRow
            Dim rowTabMasterRow As TabMasterRow = CType(Me.NewRow,TabMasterRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Matricola, FW, Data, Ora, Descrizione, Indirizzo, Citta, Provincia, Nazione, SondaExt, BusRadio, IO, NumTelPC, NumTelMaster, NumTelSMS, AbilChiamate, Note, NumLitri1, NumLitri2, NumLitri3, NumLitri4, NomeIn1, NomeIn2, NomeIn3, NomeIn4, IDMaster, Stato, MatricolaOLD, SMS1, SMS2, SMS3, SMS4, SMS5, Contatore, PotereCalorifico, Rendimento}
            rowTabMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabMasterRow)
            Return rowTabMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNumero(ByVal Numero As Short) As TabMasterRow
            Return CType(Me.Rows.Find(New Object() {Numero}),TabMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabMasterDataTable = CType(MyBase.Clone,TabMasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabMasterDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnMatricola = MyBase.Columns("Matricola")
            Me.columnFW = MyBase.Columns("FW")
            Me.columnData = MyBase.Columns("Data")
            Me.columnOra = MyBase.Columns("Ora")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNazione = MyBase.Columns("Nazione")
            Me.columnSondaExt = MyBase.Columns("SondaExt")
            Me.columnBusRadio = MyBase.Columns("BusRadio")
            Me.columnIO = MyBase.Columns("IO")
            Me.columnNumTelPC = MyBase.Columns("NumTelPC")
            Me.columnNumTelMaster = MyBase.Columns("NumTelMaster")
            Me.columnNumTelSMS = MyBase.Columns("NumTelSMS")
            Me.columnAbilChiamate = MyBase.Columns("AbilChiamate")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnNumLitri1 = MyBase.Columns("NumLitri1")
            Me.columnNumLitri2 = MyBase.Columns("NumLitri2")
            Me.columnNumLitri3 = MyBase.Columns("NumLitri3")
            Me.columnNumLitri4 = MyBase.Columns("NumLitri4")
            Me.columnNomeIn1 = MyBase.Columns("NomeIn1")
            Me.columnNomeIn2 = MyBase.Columns("NomeIn2")
            Me.columnNomeIn3 = MyBase.Columns("NomeIn3")
            Me.columnNomeIn4 = MyBase.Columns("NomeIn4")
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnStato = MyBase.Columns("Stato")
            Me.columnMatricolaOLD = MyBase.Columns("MatricolaOLD")
            Me.columnSMS1 = MyBase.Columns("SMS1")
            Me.columnSMS2 = MyBase.Columns("SMS2")
            Me.columnSMS3 = MyBase.Columns("SMS3")
            Me.columnSMS4 = MyBase.Columns("SMS4")
            Me.columnSMS5 = MyBase.Columns("SMS5")
            Me.columnContatore = MyBase.Columns("Contatore")
            Me.columnPotereCalorifico = MyBase.Columns("PotereCalorifico")
            Me.columnRendimento = MyBase.Columns("Rendimento")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnMatricola = New Global.System.Data.DataColumn("Matricola", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricola)
            Me.columnFW = New Global.System.Data.DataColumn("FW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFW)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnOra = New Global.System.Data.DataColumn("Ora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOra)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCitta = New Global.System.Data.DataColumn("Citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitta)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnNazione = New Global.System.Data.DataColumn("Nazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazione)
            Me.columnSondaExt = New Global.System.Data.DataColumn("SondaExt", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSondaExt)
            Me.columnBusRadio = New Global.System.Data.DataColumn("BusRadio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusRadio)
            Me.columnIO = New Global.System.Data.DataColumn("IO", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIO)
            Me.columnNumTelPC = New Global.System.Data.DataColumn("NumTelPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTelPC)
            Me.columnNumTelMaster = New Global.System.Data.DataColumn("NumTelMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTelMaster)
            Me.columnNumTelSMS = New Global.System.Data.DataColumn("NumTelSMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTelSMS)
            Me.columnAbilChiamate = New Global.System.Data.DataColumn("AbilChiamate", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbilChiamate)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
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
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnStato = New Global.System.Data.DataColumn("Stato", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato)
            Me.columnMatricolaOLD = New Global.System.Data.DataColumn("MatricolaOLD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricolaOLD)
            Me.columnSMS1 = New Global.System.Data.DataColumn("SMS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMS1)
            Me.columnSMS2 = New Global.System.Data.DataColumn("SMS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMS2)
            Me.columnSMS3 = New Global.System.Data.DataColumn("SMS3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMS3)
            Me.columnSMS4 = New Global.System.Data.DataColumn("SMS4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMS4)
            Me.columnSMS5 = New Global.System.Data.DataColumn("SMS5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMS5)
            Me.columnContatore = New Global.System.Data.DataColumn("Contatore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatore)
            Me.columnPotereCalorifico = New Global.System.Data.DataColumn("PotereCalorifico", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotereCalorifico)
            Me.columnRendimento = New Global.System.Data.DataColumn("Rendimento", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRendimento)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero}, true))
            Me.columnNumero.AllowDBNull = false
            Me.columnNumero.Unique = true
            Me.columnMatricola.MaxLength = 100
            Me.columnFW.MaxLength = 100
            Me.columnOra.MaxLength = 100
            Me.columnDescrizione.MaxLength = 100
            Me.columnIndirizzo.MaxLength = 100
            Me.columnCitta.MaxLength = 100
            Me.columnProvincia.MaxLength = 100
            Me.columnNazione.MaxLength = 100
            Me.columnNumTelPC.MaxLength = 100
            Me.columnNumTelMaster.MaxLength = 100
            Me.columnNumTelSMS.MaxLength = 100
            Me.columnNote.MaxLength = 100
            Me.columnNomeIn1.MaxLength = 100
            Me.columnNomeIn2.MaxLength = 100
            Me.columnNomeIn3.MaxLength = 100
            Me.columnNomeIn4.MaxLength = 100
            Me.columnIDMaster.MaxLength = 100
            Me.columnMatricolaOLD.MaxLength = 100
            Me.columnSMS1.MaxLength = 100
            Me.columnSMS2.MaxLength = 100
            Me.columnSMS3.MaxLength = 100
            Me.columnSMS4.MaxLength = 100
            Me.columnSMS5.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabMasterRow() As TabMasterRow
            Return CType(Me.NewRow,TabMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabMasterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TabMasterRowChanged(Me, New TabMasterRowChangeEvent(CType(e.Row,TabMasterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TabMasterRowChanging(Me, New TabMasterRowChangeEvent(CType(e.Row,TabMasterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TabMasterRowDeleted(Me, New TabMasterRowChangeEvent(CType(e.Row,TabMasterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TabMasterRowDeleting(Me, New TabMasterRowChangeEvent(CType(e.Row,TabMasterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabMasterRow(ByVal row As TabMasterRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
