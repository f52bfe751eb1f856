Option Strict Off
Option Explicit On

Partial Public Class DataSetDrarador
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TabConsumiDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabConsumiRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNumeroSlave As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnOra As Global.System.Data.DataColumn
        
        Private columnEnRisc As Global.System.Data.DataColumn
        
        Private columnEnRaffr As Global.System.Data.DataColumn
        
        Private columnAcquaCalda As Global.System.Data.DataColumn
        
        Private columnAcquaFredda As Global.System.Data.DataColumn
        
        Private columnAcquaTrattata As Global.System.Data.DataColumn
        
        Private columnNomeInquilino As Global.System.Data.DataColumn
        
        Private columnAllarmi As Global.System.Data.DataColumn
        
        Private columnLocazione As Global.System.Data.DataColumn
        
        Private columnNumSerieContatore As Global.System.Data.DataColumn
        
        Private columnTempoValvola As Global.System.Data.DataColumn
        
        Private columnTempoValvolaP As Global.System.Data.DataColumn
        
        Private columnEnRiscP As Global.System.Data.DataColumn
        
        Private columnEnRaffrP As Global.System.Data.DataColumn
        
        Private columnAcquaCaldaP As Global.System.Data.DataColumn
        
        Private columnAcquaFreddaP As Global.System.Data.DataColumn
        
        Private columnAcquaTrattataP As Global.System.Data.DataColumn
        
        Private columnFatturazione As Global.System.Data.DataColumn
        
        Private columnIn1 As Global.System.Data.DataColumn
        
        Private columnIn2 As Global.System.Data.DataColumn
        
        Private columnIn3 As Global.System.Data.DataColumn
        
        Private columnIn4 As Global.System.Data.DataColumn
        
        Private columnIn1P As Global.System.Data.DataColumn
        
        Private columnIn2P As Global.System.Data.DataColumn
        
        Private columnIn3P As Global.System.Data.DataColumn
        
        Private columnIn4P As Global.System.Data.DataColumn
        
        Private columnNomeI1 As Global.System.Data.DataColumn
        
        Private columnNomeI2 As Global.System.Data.DataColumn
        
        Private columnNomeI3 As Global.System.Data.DataColumn
        
        Private columnNomeI4 As Global.System.Data.DataColumn
        
        Private columnTempMandata As Global.System.Data.DataColumn
        
        Private columnTempRitorno As Global.System.Data.DataColumn
        
        Private columnPortata As Global.System.Data.DataColumn
        
        Private columnTempoPompa As Global.System.Data.DataColumn
        
        Private columnTempoPompaP As Global.System.Data.DataColumn
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnTempImpostata As Global.System.Data.DataColumn
        
        Private columnTempEffettiva As Global.System.Data.DataColumn
        
        Private columnCiclo As Global.System.Data.DataColumn
        
        Private columnSetRisc As Global.System.Data.DataColumn
        
        Private columnAperturaMisc As Global.System.Data.DataColumn
        
        Private columnNumSerieContatore2 As Global.System.Data.DataColumn
        
        Private columnStatoTA As Global.System.Data.DataColumn
        
        Private columnPosizione As Global.System.Data.DataColumn
        
        Private columnTempEst As Global.System.Data.DataColumn
        
        Private columnPortTot As Global.System.Data.DataColumn
        
        Private columnPotIst As Global.System.Data.DataColumn
        
        Private columnTempAmbEff As Global.System.Data.DataColumn
        
        Private columnMatrSl As Global.System.Data.DataColumn
        
        Private columnCodSMS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabConsumi"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroSlaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroSlave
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
        Public ReadOnly Property EnRiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnRisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnRaffrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnRaffr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcquaCaldaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquaCalda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcquaFreddaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquaFredda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcquaTrattataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquaTrattata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeInquilinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeInquilino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllarmiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllarmi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumSerieContatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSerieContatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempoValvolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempoValvola
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempoValvolaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempoValvolaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnRiscPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnRiscP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnRaffrPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnRaffrP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcquaCaldaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquaCaldaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcquaFreddaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquaFreddaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcquaTrattataPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquaTrattataP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FatturazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatturazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In1PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn1P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In2PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn2P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In3PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn3P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In4PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn4P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeI1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeI2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeI4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeI4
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
        Public ReadOnly Property PortataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempoPompaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempoPompa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempoPompaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempoPompaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDMasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDMaster
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempImpostataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImpostata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempEffettivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempEffettiva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CicloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCiclo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetRiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetRisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AperturaMiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAperturaMisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumSerieContatore2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSerieContatore2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatoTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PosizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempEst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortTot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PotIstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotIst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAmbEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAmbEff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MatrSlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatrSl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodSMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSMS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabConsumiRow
            Get
                Return CType(Me.Rows(index),TabConsumiRow)
            End Get
        End Property
        
        Public Event TabConsumiRowChanging As TabConsumiRowChangeEventHandler
        
        Public Event TabConsumiRowChanged As TabConsumiRowChangeEventHandler
        
        Public Event TabConsumiRowDeleting As TabConsumiRowChangeEventHandler
        
        Public Event TabConsumiRowDeleted As TabConsumiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabConsumiRow(ByVal row As TabConsumiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabConsumiRow( _
                    ByVal ID As Long,  _
                    ByVal NumeroSlave As Short,  _
                    ByVal Data As Date,  _
                    ByVal Ora As String,  _
                    ByVal EnRisc As Double,  _
                    ByVal EnRaffr As Double,  _
                    ByVal AcquaCalda As Long,  _
                    ByVal AcquaFredda As Long,  _
                    ByVal AcquaTrattata As Long,  _
                    ByVal NomeInquilino As String,  _
                    ByVal Allarmi As Long,  _
                    ByVal Locazione As String,  _
                    ByVal NumSerieContatore As Long,  _
                    ByVal TempoValvola As Long,  _
                    ByVal TempoValvolaP As Long,  _
                    ByVal EnRiscP As Double,  _
                    ByVal EnRaffrP As Double,  _
                    ByVal AcquaCaldaP As Long,  _
                    ByVal AcquaFreddaP As Long,  _
                    ByVal AcquaTrattataP As Long,  _
                    ByVal Fatturazione As Short,  _
                    ByVal In1 As Long,  _
                    ByVal In2 As Long,  _
                    ByVal In3 As Long,  _
                    ByVal In4 As Long,  _
                    ByVal In1P As Long,  _
                    ByVal In2P As Long,  _
                    ByVal In3P As Long,  _
                    ByVal In4P As Long,  _
                    ByVal NomeI1 As String,  _
                    ByVal NomeI2 As String,  _
                    ByVal NomeI3 As String,  _
                    ByVal NomeI4 As String,  _
                    ByVal TempMandata As Integer,  _
                    ByVal TempRitorno As Integer,  _
                    ByVal Portata As Long,  _
                    ByVal TempoPompa As Long,  _
                    ByVal TempoPompaP As Long,  _
                    ByVal IDMaster As String,  _
                    ByVal TempImpostata As Integer,  _
                    ByVal TempEffettiva As Integer,  _
                    ByVal Ciclo As Short,  _
                    ByVal SetRisc As String,  _
                    ByVal AperturaMisc As String,  _
                    ByVal NumSerieContatore2 As Long,  _
                    ByVal StatoTA As Short,  _
                    ByVal Posizione As Long,  _
                    ByVal TempEst As String,  _
                    ByVal PortTot As Long,  _
                    ByVal PotIst As Long,  _
                    ByVal TempAmbEff As String,  _
                    ByVal MatrSl As String,  _
                    ByVal CodSMS As String) As TabConsumiRow
            Dim rowTabConsumiRow As TabConsumiRow = CType(Me.NewRow,TabConsumiRow)
            Dim columnValuesArray() As Object = New Object() {ID, NumeroSlave, Data, Ora, EnRisc, EnRaffr, AcquaCalda, AcquaFredda, AcquaTrattata, NomeInquilino, Allarmi, Locazione, NumSerieContatore, TempoValvola, TempoValvolaP, EnRiscP, EnRaffrP, AcquaCaldaP, AcquaFreddaP, AcquaTrattataP, Fatturazione, In1, In2, In3, In4, In1P, In2P, In3P, In4P, NomeI1, NomeI2, NomeI3, NomeI4, TempMandata, TempRitorno, Portata, TempoPompa, TempoPompaP, IDMaster, TempImpostata, TempEffettiva, Ciclo, SetRisc, AperturaMisc, NumSerieContatore2, StatoTA, Posizione, TempEst, PortTot, PotIst, TempAmbEff, MatrSl, CodSMS}
            rowTabConsumiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabConsumiRow)
            Return rowTabConsumiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As TabConsumiRow
            Return CType(Me.Rows.Find(New Object() {ID}),TabConsumiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabConsumiDataTable = CType(MyBase.Clone,TabConsumiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabConsumiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnNumeroSlave = Me.Columns("NumeroSlave")
            Me.columnData = Me.Columns("Data")
            Me.columnOra = Me.Columns("Ora")
            Me.columnEnRisc = Me.Columns("EnRisc")
            Me.columnEnRaffr = Me.Columns("EnRaffr")
            Me.columnAcquaCalda = Me.Columns("AcquaCalda")
            Me.columnAcquaFredda = Me.Columns("AcquaFredda")
            Me.columnAcquaTrattata = Me.Columns("AcquaTrattata")
            Me.columnNomeInquilino = Me.Columns("NomeInquilino")
            Me.columnAllarmi = Me.Columns("Allarmi")
            Me.columnLocazione = Me.Columns("Locazione")
            Me.columnNumSerieContatore = Me.Columns("NumSerieContatore")
            Me.columnTempoValvola = Me.Columns("TempoValvola")
            Me.columnTempoValvolaP = Me.Columns("TempoValvolaP")
            Me.columnEnRiscP = Me.Columns("EnRiscP")
            Me.columnEnRaffrP = Me.Columns("EnRaffrP")
            Me.columnAcquaCaldaP = Me.Columns("AcquaCaldaP")
            Me.columnAcquaFreddaP = Me.Columns("AcquaFreddaP")
            Me.columnAcquaTrattataP = Me.Columns("AcquaTrattataP")
            Me.columnFatturazione = Me.Columns("Fatturazione")
            Me.columnIn1 = Me.Columns("In1")
            Me.columnIn2 = Me.Columns("In2")
            Me.columnIn3 = Me.Columns("In3")
            Me.columnIn4 = Me.Columns("In4")
            Me.columnIn1P = Me.Columns("In1P")
            Me.columnIn2P = Me.Columns("In2P")
            Me.columnIn3P = Me.Columns("In3P")
            Me.columnIn4P = Me.Columns("In4P")
            Me.columnNomeI1 = Me.Columns("NomeI1")
            Me.columnNomeI2 = Me.Columns("NomeI2")
            Me.columnNomeI3 = Me.Columns("NomeI3")
            Me.columnNomeI4 = Me.Columns("NomeI4")
            Me.columnTempMandata = Me.Columns("TempMandata")
            Me.columnTempRitorno = Me.Columns("TempRitorno")
            Me.columnPortata = Me.Columns("Portata")
            Me.columnTempoPompa = Me.Columns("TempoPompa")
            Me.columnTempoPompaP = Me.Columns("TempoPompaP")
            Me.columnIDMaster = Me.Columns("IDMaster")
            Me.columnTempImpostata = Me.Columns("TempImpostata")
            Me.columnTempEffettiva = Me.Columns("TempEffettiva")
            Me.columnCiclo = Me.Columns("Ciclo")
            Me.columnSetRisc = Me.Columns("SetRisc")
            Me.columnAperturaMisc = Me.Columns("AperturaMisc")
            Me.columnNumSerieContatore2 = Me.Columns("NumSerieContatore2")
            Me.columnStatoTA = Me.Columns("StatoTA")
            Me.columnPosizione = Me.Columns("Posizione")
            Me.columnTempEst = Me.Columns("TempEst")
            Me.columnPortTot = Me.Columns("PortTot")
            Me.columnPotIst = Me.Columns("PotIst")
            Me.columnTempAmbEff = Me.Columns("TempAmbEff")
            Me.columnMatrSl = Me.Columns("MatrSl")
            Me.columnCodSMS = Me.Columns("CodSMS")
        End Sub
        
    End Class
    
End Class
