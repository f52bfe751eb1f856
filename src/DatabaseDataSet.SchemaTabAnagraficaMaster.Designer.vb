Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DatabaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTabAnagraficaMaster As TabAnagraficaMasterDataTable
    
    Private tableTabChiamate As TabChiamateDataTable
    
    Private tableTabGestioneImpianto As TabGestioneImpiantoDataTable
    
    Private tableTabInstallazione As TabInstallazioneDataTable
    
    Private tableTabMasterBririzo As TabMasterBririzoDataTable
    
    Private tableTabSlave As TabSlaveDataTable
    
    Private tableTabSlaveBririzo As TabSlaveBririzoDataTable
    
    Private tableTabStatoCaldaia As TabStatoCaldaiaDataTable
    
    Private tableTabAllarmi As TabAllarmiDataTable
    
    Private tableTabConsumiMaster As TabConsumiMasterDataTable
    
    Private tableTabConsumiSlave As TabConsumiSlaveDataTable
    
    Private tableTabCaldaia As TabCaldaiaDataTable
    
    Private tableTabStatoGestioneImpianto As TabStatoGestioneImpiantoDataTable
    
    Private tableTabUsciteGestioneImpianto As TabUsciteGestioneImpiantoDataTable
    
    Private tableTabAccentratore As TabAccentratoreDataTable
    
    Private tableTabModbus As TabModbusDataTable
    
    Private tableTabModbusSlave As TabModbusSlaveDataTable
    
    Private tableTabVapore As TabVaporeDataTable
    
    Private tableTabVaporeGestioneImpianto As TabVaporeGestioneImpiantoDataTable
    
    Private tableTabVaporeFoto As TabVaporeFotoDataTable
    
    Private tableTabDegasatore As TabDegasatoreDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TabAnagraficaMaster")) Is Nothing) Then
                MyBase.Tables.Add(New TabAnagraficaMasterDataTable(ds.Tables("TabAnagraficaMaster")))
            End If
            If (Not (ds.Tables("TabChiamate")) Is Nothing) Then
                MyBase.Tables.Add(New TabChiamateDataTable(ds.Tables("TabChiamate")))
            End If
            If (Not (ds.Tables("TabGestioneImpianto")) Is Nothing) Then
                MyBase.Tables.Add(New TabGestioneImpiantoDataTable(ds.Tables("TabGestioneImpianto")))
            End If
            If (Not (ds.Tables("TabInstallazione")) Is Nothing) Then
                MyBase.Tables.Add(New TabInstallazioneDataTable(ds.Tables("TabInstallazione")))
            End If
            If (Not (ds.Tables("TabMasterBririzo")) Is Nothing) Then
                MyBase.Tables.Add(New TabMasterBririzoDataTable(ds.Tables("TabMasterBririzo")))
            End If
            If (Not (ds.Tables("TabSlave")) Is Nothing) Then
                MyBase.Tables.Add(New TabSlaveDataTable(ds.Tables("TabSlave")))
            End If
            If (Not (ds.Tables("TabSlaveBririzo")) Is Nothing) Then
                MyBase.Tables.Add(New TabSlaveBririzoDataTable(ds.Tables("TabSlaveBririzo")))
            End If
            If (Not (ds.Tables("TabStatoCaldaia")) Is Nothing) Then
                MyBase.Tables.Add(New TabStatoCaldaiaDataTable(ds.Tables("TabStatoCaldaia")))
            End If
            If (Not (ds.Tables("TabAllarmi")) Is Nothing) Then
                MyBase.Tables.Add(New TabAllarmiDataTable(ds.Tables("TabAllarmi")))
            End If
            If (Not (ds.Tables("TabConsumiMaster")) Is Nothing) Then
                MyBase.Tables.Add(New TabConsumiMasterDataTable(ds.Tables("TabConsumiMaster")))
            End If
            If (Not (ds.Tables("TabConsumiSlave")) Is Nothing) Then
                MyBase.Tables.Add(New TabConsumiSlaveDataTable(ds.Tables("TabConsumiSlave")))
            End If
            If (Not (ds.Tables("TabCaldaia")) Is Nothing) Then
                MyBase.Tables.Add(New TabCaldaiaDataTable(ds.Tables("TabCaldaia")))
            End If
            If (Not (ds.Tables("TabStatoGestioneImpianto")) Is Nothing) Then
                MyBase.Tables.Add(New TabStatoGestioneImpiantoDataTable(ds.Tables("TabStatoGestioneImpianto")))
            End If
            If (Not (ds.Tables("TabUsciteGestioneImpianto")) Is Nothing) Then
                MyBase.Tables.Add(New TabUsciteGestioneImpiantoDataTable(ds.Tables("TabUsciteGestioneImpianto")))
            End If
            If (Not (ds.Tables("TabAccentratore")) Is Nothing) Then
                MyBase.Tables.Add(New TabAccentratoreDataTable(ds.Tables("TabAccentratore")))
            End If
            If (Not (ds.Tables("TabModbus")) Is Nothing) Then
                MyBase.Tables.Add(New TabModbusDataTable(ds.Tables("TabModbus")))
            End If
            If (Not (ds.Tables("TabModbusSlave")) Is Nothing) Then
                MyBase.Tables.Add(New TabModbusSlaveDataTable(ds.Tables("TabModbusSlave")))
            End If
            If (Not (ds.Tables("TabVapore")) Is Nothing) Then
                MyBase.Tables.Add(New TabVaporeDataTable(ds.Tables("TabVapore")))
            End If
            If (Not (ds.Tables("TabVaporeGestioneImpianto")) Is Nothing) Then
                MyBase.Tables.Add(New TabVaporeGestioneImpiantoDataTable(ds.Tables("TabVaporeGestioneImpianto")))
            End If
            If (Not (ds.Tables("TabVaporeFoto")) Is Nothing) Then
                MyBase.Tables.Add(New TabVaporeFotoDataTable(ds.Tables("TabVaporeFoto")))
            End If
            If (Not (ds.Tables("TabDegasatore")) Is Nothing) Then
                MyBase.Tables.Add(New TabDegasatoreDataTable(ds.Tables("TabDegasatore")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabAnagraficaMaster() As TabAnagraficaMasterDataTable
        Get
            Return Me.tableTabAnagraficaMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabChiamate() As TabChiamateDataTable
        Get
            Return Me.tableTabChiamate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabGestioneImpianto() As TabGestioneImpiantoDataTable
        Get
            Return Me.tableTabGestioneImpianto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabInstallazione() As TabInstallazioneDataTable
        Get
            Return Me.tableTabInstallazione
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabMasterBririzo() As TabMasterBririzoDataTable
        Get
            Return Me.tableTabMasterBririzo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabSlave() As TabSlaveDataTable
        Get
            Return Me.tableTabSlave
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabSlaveBririzo() As TabSlaveBririzoDataTable
        Get
            Return Me.tableTabSlaveBririzo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabStatoCaldaia() As TabStatoCaldaiaDataTable
        Get
            Return Me.tableTabStatoCaldaia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabAllarmi() As TabAllarmiDataTable
        Get
            Return Me.tableTabAllarmi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabConsumiMaster() As TabConsumiMasterDataTable
        Get
            Return Me.tableTabConsumiMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabConsumiSlave() As TabConsumiSlaveDataTable
        Get
            Return Me.tableTabConsumiSlave
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabCaldaia() As TabCaldaiaDataTable
        Get
            Return Me.tableTabCaldaia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabStatoGestioneImpianto() As TabStatoGestioneImpiantoDataTable
        Get
            Return Me.tableTabStatoGestioneImpianto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabUsciteGestioneImpianto() As TabUsciteGestioneImpiantoDataTable
        Get
            Return Me.tableTabUsciteGestioneImpianto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabAccentratore() As TabAccentratoreDataTable
        Get
            Return Me.tableTabAccentratore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabModbus() As TabModbusDataTable
        Get
            Return Me.tableTabModbus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabModbusSlave() As TabModbusSlaveDataTable
        Get
            Return Me.tableTabModbusSlave
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabVapore() As TabVaporeDataTable
        Get
            Return Me.tableTabVapore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabVaporeGestioneImpianto() As TabVaporeGestioneImpiantoDataTable
        Get
            Return Me.tableTabVaporeGestioneImpianto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabVaporeFoto() As TabVaporeFotoDataTable
        Get
            Return Me.tableTabVaporeFoto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabDegasatore() As TabDegasatoreDataTable
        Get
            Return Me.tableTabDegasatore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DatabaseDataSet = CType(MyBase.Clone,DatabaseDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TabAnagraficaMaster")) Is Nothing) Then
                MyBase.Tables.Add(New TabAnagraficaMasterDataTable(ds.Tables("TabAnagraficaMaster")))
            End If
            If (Not (ds.Tables("TabChiamate")) Is Nothing) Then
                MyBase.Tables.Add(New TabChiamateDataTable(ds.Tables("TabChiamate")))
            End If
            If (Not (ds.Tables("TabGestioneImpianto")) Is Nothing) Then
                MyBase.Tables.Add(New TabGestioneImpiantoDataTable(ds.Tables("TabGestioneImpianto")))
            End If
            If (Not (ds.Tables("TabInstallazione")) Is Nothing) Then
                MyBase.Tables.Add(New TabInstallazioneDataTable(ds.Tables("TabInstallazione")))
            End If
            If (Not (ds.Tables("TabMasterBririzo")) Is Nothing) Then
                MyBase.Tables.Add(New TabMasterBririzoDataTable(ds.Tables("TabMasterBririzo")))
            End If
            If (Not (ds.Tables("TabSlave")) Is Nothing) Then
                MyBase.Tables.Add(New TabSlaveDataTable(ds.Tables("TabSlave")))
            End If
            If (Not (ds.Tables("TabSlaveBririzo")) Is Nothing) Then
                MyBase.Tables.Add(New TabSlaveBririzoDataTable(ds.Tables("TabSlaveBririzo")))
            End If
            If (Not (ds.Tables("TabStatoCaldaia")) Is Nothing) Then
                MyBase.Tables.Add(New TabStatoCaldaiaDataTable(ds.Tables("TabStatoCaldaia")))
            End If
            If (Not (ds.Tables("TabAllarmi")) Is Nothing) Then
                MyBase.Tables.Add(New TabAllarmiDataTable(ds.Tables("TabAllarmi")))
            End If
            If (Not (ds.Tables("TabConsumiMaster")) Is Nothing) Then
                MyBase.Tables.Add(New TabConsumiMasterDataTable(ds.Tables("TabConsumiMaster")))
            End If
            If (Not (ds.Tables("TabConsumiSlave")) Is Nothing) Then
                MyBase.Tables.Add(New TabConsumiSlaveDataTable(ds.Tables("TabConsumiSlave")))
            End If
            If (Not (ds.Tables("TabCaldaia")) Is Nothing) Then
                MyBase.Tables.Add(New TabCaldaiaDataTable(ds.Tables("TabCaldaia")))
            End If
            If (Not (ds.Tables("TabStatoGestioneImpianto")) Is Nothing) Then
                MyBase.Tables.Add(New TabStatoGestioneImpiantoDataTable(ds.Tables("TabStatoGestioneImpianto")))
            End If
            If (Not (ds.Tables("TabUsciteGestioneImpianto")) Is Nothing) Then
                MyBase.Tables.Add(New TabUsciteGestioneImpiantoDataTable(ds.Tables("TabUsciteGestioneImpianto")))
            End If
            If (Not (ds.Tables("TabAccentratore")) Is Nothing) Then
                MyBase.Tables.Add(New TabAccentratoreDataTable(ds.Tables("TabAccentratore")))
            End If
            If (Not (ds.Tables("TabModbus")) Is Nothing) Then
                MyBase.Tables.Add(New TabModbusDataTable(ds.Tables("TabModbus")))
            End If
            If (Not (ds.Tables("TabModbusSlave")) Is Nothing) Then
                MyBase.Tables.Add(New TabModbusSlaveDataTable(ds.Tables("TabModbusSlave")))
            End If
            If (Not (ds.Tables("TabVapore")) Is Nothing) Then
                MyBase.Tables.Add(New TabVaporeDataTable(ds.Tables("TabVapore")))
            End If
            If (Not (ds.Tables("TabVaporeGestioneImpianto")) Is Nothing) Then
                MyBase.Tables.Add(New TabVaporeGestioneImpiantoDataTable(ds.Tables("TabVaporeGestioneImpianto")))
            End If
            If (Not (ds.Tables("TabVaporeFoto")) Is Nothing) Then
                MyBase.Tables.Add(New TabVaporeFotoDataTable(ds.Tables("TabVaporeFoto")))
            End If
            If (Not (ds.Tables("TabDegasatore")) Is Nothing) Then
                MyBase.Tables.Add(New TabDegasatoreDataTable(ds.Tables("TabDegasatore")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTabAnagraficaMaster = CType(MyBase.Tables("TabAnagraficaMaster"),TabAnagraficaMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabAnagraficaMaster) Is Nothing) Then
                Me.tableTabAnagraficaMaster.InitVars
            End If
        End If
        Me.tableTabChiamate = CType(MyBase.Tables("TabChiamate"),TabChiamateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabChiamate) Is Nothing) Then
                Me.tableTabChiamate.InitVars
            End If
        End If
        Me.tableTabGestioneImpianto = CType(MyBase.Tables("TabGestioneImpianto"),TabGestioneImpiantoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabGestioneImpianto) Is Nothing) Then
                Me.tableTabGestioneImpianto.InitVars
            End If
        End If
        Me.tableTabInstallazione = CType(MyBase.Tables("TabInstallazione"),TabInstallazioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabInstallazione) Is Nothing) Then
                Me.tableTabInstallazione.InitVars
            End If
        End If
        Me.tableTabMasterBririzo = CType(MyBase.Tables("TabMasterBririzo"),TabMasterBririzoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabMasterBririzo) Is Nothing) Then
                Me.tableTabMasterBririzo.InitVars
            End If
        End If
        Me.tableTabSlave = CType(MyBase.Tables("TabSlave"),TabSlaveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabSlave) Is Nothing) Then
                Me.tableTabSlave.InitVars
            End If
        End If
        Me.tableTabSlaveBririzo = CType(MyBase.Tables("TabSlaveBririzo"),TabSlaveBririzoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabSlaveBririzo) Is Nothing) Then
                Me.tableTabSlaveBririzo.InitVars
            End If
        End If
        Me.tableTabStatoCaldaia = CType(MyBase.Tables("TabStatoCaldaia"),TabStatoCaldaiaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabStatoCaldaia) Is Nothing) Then
                Me.tableTabStatoCaldaia.InitVars
            End If
        End If
        Me.tableTabAllarmi = CType(MyBase.Tables("TabAllarmi"),TabAllarmiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabAllarmi) Is Nothing) Then
                Me.tableTabAllarmi.InitVars
            End If
        End If
        Me.tableTabConsumiMaster = CType(MyBase.Tables("TabConsumiMaster"),TabConsumiMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabConsumiMaster) Is Nothing) Then
                Me.tableTabConsumiMaster.InitVars
            End If
        End If
        Me.tableTabConsumiSlave = CType(MyBase.Tables("TabConsumiSlave"),TabConsumiSlaveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabConsumiSlave) Is Nothing) Then
                Me.tableTabConsumiSlave.InitVars
            End If
        End If
        Me.tableTabCaldaia = CType(MyBase.Tables("TabCaldaia"),TabCaldaiaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabCaldaia) Is Nothing) Then
                Me.tableTabCaldaia.InitVars
            End If
        End If
        Me.tableTabStatoGestioneImpianto = CType(MyBase.Tables("TabStatoGestioneImpianto"),TabStatoGestioneImpiantoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabStatoGestioneImpianto) Is Nothing) Then
                Me.tableTabStatoGestioneImpianto.InitVars
            End If
        End If
        Me.tableTabUsciteGestioneImpianto = CType(MyBase.Tables("TabUsciteGestioneImpianto"),TabUsciteGestioneImpiantoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabUsciteGestioneImpianto) Is Nothing) Then
                Me.tableTabUsciteGestioneImpianto.InitVars
            End If
        End If
        Me.tableTabAccentratore = CType(MyBase.Tables("TabAccentratore"),TabAccentratoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabAccentratore) Is Nothing) Then
                Me.tableTabAccentratore.InitVars
            End If
        End If
        Me.tableTabModbus = CType(MyBase.Tables("TabModbus"),TabModbusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabModbus) Is Nothing) Then
                Me.tableTabModbus.InitVars
            End If
        End If
        Me.tableTabModbusSlave = CType(MyBase.Tables("TabModbusSlave"),TabModbusSlaveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabModbusSlave) Is Nothing) Then
                Me.tableTabModbusSlave.InitVars
            End If
        End If
        Me.tableTabVapore = CType(MyBase.Tables("TabVapore"),TabVaporeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabVapore) Is Nothing) Then
                Me.tableTabVapore.InitVars
            End If
        End If
        Me.tableTabVaporeGestioneImpianto = CType(MyBase.Tables("TabVaporeGestioneImpianto"),TabVaporeGestioneImpiantoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabVaporeGestioneImpianto) Is Nothing) Then
                Me.tableTabVaporeGestioneImpianto.InitVars
            End If
        End If
        Me.tableTabVaporeFoto = CType(MyBase.Tables("TabVaporeFoto"),TabVaporeFotoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabVaporeFoto) Is Nothing) Then
                Me.tableTabVaporeFoto.InitVars
            End If
        End If
        Me.tableTabDegasatore = CType(MyBase.Tables("TabDegasatore"),TabDegasatoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabDegasatore) Is Nothing) Then
                Me.tableTabDegasatore.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DatabaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DatabaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTabAnagraficaMaster = New TabAnagraficaMasterDataTable()
        MyBase.Tables.Add(Me.tableTabAnagraficaMaster)
        Me.tableTabChiamate = New TabChiamateDataTable()
        MyBase.Tables.Add(Me.tableTabChiamate)
        Me.tableTabGestioneImpianto = New TabGestioneImpiantoDataTable()
        MyBase.Tables.Add(Me.tableTabGestioneImpianto)
        Me.tableTabInstallazione = New TabInstallazioneDataTable()
        MyBase.Tables.Add(Me.tableTabInstallazione)
        Me.tableTabMasterBririzo = New TabMasterBririzoDataTable()
        MyBase.Tables.Add(Me.tableTabMasterBririzo)
        Me.tableTabSlave = New TabSlaveDataTable()
        MyBase.Tables.Add(Me.tableTabSlave)
        Me.tableTabSlaveBririzo = New TabSlaveBririzoDataTable()
        MyBase.Tables.Add(Me.tableTabSlaveBririzo)
        Me.tableTabStatoCaldaia = New TabStatoCaldaiaDataTable()
        MyBase.Tables.Add(Me.tableTabStatoCaldaia)
        Me.tableTabAllarmi = New TabAllarmiDataTable()
        MyBase.Tables.Add(Me.tableTabAllarmi)
        Me.tableTabConsumiMaster = New TabConsumiMasterDataTable()
        MyBase.Tables.Add(Me.tableTabConsumiMaster)
        Me.tableTabConsumiSlave = New TabConsumiSlaveDataTable()
        MyBase.Tables.Add(Me.tableTabConsumiSlave)
        Me.tableTabCaldaia = New TabCaldaiaDataTable()
        MyBase.Tables.Add(Me.tableTabCaldaia)
        Me.tableTabStatoGestioneImpianto = New TabStatoGestioneImpiantoDataTable()
        MyBase.Tables.Add(Me.tableTabStatoGestioneImpianto)
        Me.tableTabUsciteGestioneImpianto = New TabUsciteGestioneImpiantoDataTable()
        MyBase.Tables.Add(Me.tableTabUsciteGestioneImpianto)
        Me.tableTabAccentratore = New TabAccentratoreDataTable()
        MyBase.Tables.Add(Me.tableTabAccentratore)
        Me.tableTabModbus = New TabModbusDataTable()
        MyBase.Tables.Add(Me.tableTabModbus)
        Me.tableTabModbusSlave = New TabModbusSlaveDataTable()
        MyBase.Tables.Add(Me.tableTabModbusSlave)
        Me.tableTabVapore = New TabVaporeDataTable()
        MyBase.Tables.Add(Me.tableTabVapore)
        Me.tableTabVaporeGestioneImpianto = New TabVaporeGestioneImpiantoDataTable()
        MyBase.Tables.Add(Me.tableTabVaporeGestioneImpianto)
        Me.tableTabVaporeFoto = New TabVaporeFotoDataTable()
        MyBase.Tables.Add(Me.tableTabVaporeFoto)
        Me.tableTabDegasatore = New TabDegasatoreDataTable()
        MyBase.Tables.Add(Me.tableTabDegasatore)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabAnagraficaMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabChiamate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabGestioneImpianto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabInstallazione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabMasterBririzo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabSlave() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabSlaveBririzo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabStatoCaldaia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabAllarmi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabConsumiMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabConsumiSlave() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabCaldaia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabStatoGestioneImpianto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabUsciteGestioneImpianto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabAccentratore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabModbus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabModbusSlave() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabVapore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabVaporeGestioneImpianto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabVaporeFoto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabDegasatore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DatabaseDataSet = New DatabaseDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TabAnagraficaMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabAnagraficaMasterRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnTipoMaster As Global.System.Data.DataColumn
        
        Private columnMatricola As Global.System.Data.DataColumn
        
        Private columnMatricolaOLD As Global.System.Data.DataColumn
        
        Private columnFW As Global.System.Data.DataColumn
        
        Private columnDataOra As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCitta As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnNazione As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnNumTelMaster As Global.System.Data.DataColumn
        
        Private columnNumTelSMS As Global.System.Data.DataColumn
        
        Private columnSMS1 As Global.System.Data.DataColumn
        
        Private columnSMS2 As Global.System.Data.DataColumn
        
        Private columnSMS3 As Global.System.Data.DataColumn
        
        Private columnSMS4 As Global.System.Data.DataColumn
        
        Private columnSMS5 As Global.System.Data.DataColumn
        
        Private columnAbilChiamate As Global.System.Data.DataColumn
        
        Private columnDataInst As Global.System.Data.DataColumn
        
        Private columnXml As Global.System.Data.DataColumn
        
        Private columnComunicazione As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnChiamataAut_Prog As Global.System.Data.DataColumn
        
        Private columnChiamataAut_ReCall As Global.System.Data.DataColumn
        
        Private columnChiamataAut_Dati As Global.System.Data.DataColumn
        
        Private columnChiamataAut_StartTime As Global.System.Data.DataColumn
        
        Private columnChiamataAut_CallInt As Global.System.Data.DataColumn
        
        Private columnChiamataAut_ReCallInt As Global.System.Data.DataColumn
        
        Private columnChiamataAut_LastCall As Global.System.Data.DataColumn
        
        Private columnChiamataAut_LastAlarm As Global.System.Data.DataColumn
        
        Private columnAbilGPRS As Global.System.Data.DataColumn
        
        Private columnAPN As Global.System.Data.DataColumn
        
        Private columnGPRS_UserName As Global.System.Data.DataColumn
        
        Private columnGPRS_Password As Global.System.Data.DataColumn
        
        Private columnIP_URL As Global.System.Data.DataColumn
        
        Private columnNumPorta As Global.System.Data.DataColumn
        
        Private columnContatoreInd As Global.System.Data.DataColumn
        
        Private columnFreqConn As Global.System.Data.DataColumn
        
        Private columnLAN As Global.System.Data.DataColumn
        
        Private columnIMEI As Global.System.Data.DataColumn
        
        Private columnLAN_AbilWiFi As Global.System.Data.DataColumn
        
        Private columnLAN_NomeRete As Global.System.Data.DataColumn
        
        Private columnLAN_Password As Global.System.Data.DataColumn
        
        Private columnLAN_TipoPassword As Global.System.Data.DataColumn
        
        Private columnLAN_TipoProtezione As Global.System.Data.DataColumn
        
        Private columnMAC_Address As Global.System.Data.DataColumn
        
        Private columnIP_Address As Global.System.Data.DataColumn
        
        Private columnSubnetMask As Global.System.Data.DataColumn
        
        Private columnGateway As Global.System.Data.DataColumn
        
        Private columnDNS1 As Global.System.Data.DataColumn
        
        Private columnDNS2 As Global.System.Data.DataColumn
        
        Private columnLAN_AbilWiFi2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabAnagraficaMaster"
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
        Public ReadOnly Property TipoMasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoMaster
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MatricolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatricola
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MatricolaOLDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatricolaOLD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataOraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataOra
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
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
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
        Public ReadOnly Property AbilChiamateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbilChiamate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataInstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property XmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComunicazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComunicazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChiamataAut_ProgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiamataAut_Prog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChiamataAut_ReCallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiamataAut_ReCall
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChiamataAut_DatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiamataAut_Dati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChiamataAut_StartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiamataAut_StartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChiamataAut_CallIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiamataAut_CallInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChiamataAut_ReCallIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiamataAut_ReCallInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChiamataAut_LastCallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiamataAut_LastCall
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChiamataAut_LastAlarmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiamataAut_LastAlarm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AbilGPRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbilGPRS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property APNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GPRS_UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGPRS_UserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GPRS_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGPRS_Password
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IP_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_URL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumPortaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumPorta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreInd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FreqConnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreqConn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LAN_AbilWiFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAN_AbilWiFi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LAN_NomeReteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAN_NomeRete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LAN_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAN_Password
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LAN_TipoPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAN_TipoPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LAN_TipoProtezioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAN_TipoProtezione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAC_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAC_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IP_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubnetMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubnetMask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GatewayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGateway
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DNS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDNS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DNS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDNS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LAN_AbilWiFi2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAN_AbilWiFi2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabAnagraficaMasterRow
            Get
                Return CType(Me.Rows(index),TabAnagraficaMasterRow)
            End Get
        End Property
        
        Public Event TabAnagraficaMasterRowChanging As TabAnagraficaMasterRowChangeEventHandler
        
        Public Event TabAnagraficaMasterRowChanged As TabAnagraficaMasterRowChangeEventHandler
        
        Public Event TabAnagraficaMasterRowDeleting As TabAnagraficaMasterRowChangeEventHandler
        
        Public Event TabAnagraficaMasterRowDeleted As TabAnagraficaMasterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabAnagraficaMasterRow(ByVal row As TabAnagraficaMasterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabAnagraficaMasterRow(ByVal IDMaster As String, ByVal TipoMaster As Short, ByVal Matricola As String, ByVal MatricolaOLD As String, ByVal FW As String, ByVal DataOra As String, ByVal Descrizione As String, ByVal Indirizzo As String, ByVal Citta As String, ByVal Provincia As String, ByVal Nazione As String, ByVal Note As String, ByVal NumTelMaster As String, ByVal NumTelSMS As String, ByVal SMS1 As String, ByVal SMS2 As String, ByVal SMS3 As String, ByVal SMS4 As String, ByVal SMS5 As String, ByVal AbilChiamate As Byte, ByVal DataInst As String, ByVal Xml As Boolean, ByVal Comunicazione As String, ByVal UserName As String, ByVal Password As String, ByVal ChiamataAut_Prog As Byte, ByVal ChiamataAut_ReCall As Boolean, ByVal ChiamataAut_Dati As Byte, ByVal ChiamataAut_StartTime As String, ByVal ChiamataAut_CallInt As String, ByVal ChiamataAut_ReCallInt As String, ByVal ChiamataAut_LastCall As String, ByVal ChiamataAut_LastAlarm As String, ByVal AbilGPRS As Boolean, ByVal APN As String, ByVal GPRS_UserName As String, ByVal GPRS_Password As String, ByVal IP_URL As String, ByVal NumPorta As String, ByVal ContatoreInd As Integer, ByVal FreqConn As Integer, ByVal LAN As Boolean, ByVal IMEI As String, ByVal LAN_AbilWiFi As Boolean, ByVal LAN_NomeRete As String, ByVal LAN_Password As String, ByVal LAN_TipoPassword As Byte, ByVal LAN_TipoProtezione As Byte, ByVal MAC_Address As String, ByVal IP_Address As String, ByVal SubnetMask As String, ByVal Gateway As String, ByVal DNS1 As String, ByVal DNS2 As String, ByVal LAN_AbilWiFi2 As Boolean) As TabAnagraficaMasterRow
            Dim rowTabAnagraficaMasterRow As TabAnagraficaMasterRow = CType(Me.NewRow,TabAnagraficaMasterRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, TipoMaster, Matricola, MatricolaOLD, FW, DataOra, Descrizione, Indirizzo, Citta, Provincia, Nazione, Note, NumTelMaster, NumTelSMS, SMS1, SMS2, SMS3, SMS4, SMS5, AbilChiamate, DataInst, Xml, Comunicazione, UserName, Password, ChiamataAut_Prog, ChiamataAut_ReCall, ChiamataAut_Dati, ChiamataAut_StartTime, ChiamataAut_CallInt, ChiamataAut_ReCallInt, ChiamataAut_LastCall, ChiamataAut_LastAlarm, AbilGPRS, APN, GPRS_UserName, GPRS_Password, IP_URL, NumPorta, ContatoreInd, FreqConn, LAN, IMEI, LAN_AbilWiFi, LAN_NomeRete, LAN_Password, LAN_TipoPassword, LAN_TipoProtezione, MAC_Address, IP_Address, SubnetMask, Gateway, DNS1, DNS2, LAN_AbilWiFi2}
            rowTabAnagraficaMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabAnagraficaMasterRow)
            Return rowTabAnagraficaMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDMaster(ByVal IDMaster As String) As TabAnagraficaMasterRow
            Return CType(Me.Rows.Find(New Object() {IDMaster}),TabAnagraficaMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabAnagraficaMasterDataTable = CType(MyBase.Clone,TabAnagraficaMasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabAnagraficaMasterDataTable
        End Function
        
    End Class
    
End Class
