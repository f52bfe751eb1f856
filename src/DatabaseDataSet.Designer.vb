Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabAnagraficaMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabAnagraficaMasterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnTipoMaster = MyBase.Columns("TipoMaster")
            Me.columnMatricola = MyBase.Columns("Matricola")
            Me.columnMatricolaOLD = MyBase.Columns("MatricolaOLD")
            Me.columnFW = MyBase.Columns("FW")
            Me.columnDataOra = MyBase.Columns("DataOra")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNazione = MyBase.Columns("Nazione")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnNumTelMaster = MyBase.Columns("NumTelMaster")
            Me.columnNumTelSMS = MyBase.Columns("NumTelSMS")
            Me.columnSMS1 = MyBase.Columns("SMS1")
            Me.columnSMS2 = MyBase.Columns("SMS2")
            Me.columnSMS3 = MyBase.Columns("SMS3")
            Me.columnSMS4 = MyBase.Columns("SMS4")
            Me.columnSMS5 = MyBase.Columns("SMS5")
            Me.columnAbilChiamate = MyBase.Columns("AbilChiamate")
            Me.columnDataInst = MyBase.Columns("DataInst")
            Me.columnXml = MyBase.Columns("Xml")
            Me.columnComunicazione = MyBase.Columns("Comunicazione")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnChiamataAut_Prog = MyBase.Columns("ChiamataAut_Prog")
            Me.columnChiamataAut_ReCall = MyBase.Columns("ChiamataAut_ReCall")
            Me.columnChiamataAut_Dati = MyBase.Columns("ChiamataAut_Dati")
            Me.columnChiamataAut_StartTime = MyBase.Columns("ChiamataAut_StartTime")
            Me.columnChiamataAut_CallInt = MyBase.Columns("ChiamataAut_CallInt")
            Me.columnChiamataAut_ReCallInt = MyBase.Columns("ChiamataAut_ReCallInt")
            Me.columnChiamataAut_LastCall = MyBase.Columns("ChiamataAut_LastCall")
            Me.columnChiamataAut_LastAlarm = MyBase.Columns("ChiamataAut_LastAlarm")
            Me.columnAbilGPRS = MyBase.Columns("AbilGPRS")
            Me.columnAPN = MyBase.Columns("APN")
            Me.columnGPRS_UserName = MyBase.Columns("GPRS_UserName")
            Me.columnGPRS_Password = MyBase.Columns("GPRS_Password")
            Me.columnIP_URL = MyBase.Columns("IP_URL")
            Me.columnNumPorta = MyBase.Columns("NumPorta")
            Me.columnContatoreInd = MyBase.Columns("ContatoreInd")
            Me.columnFreqConn = MyBase.Columns("FreqConn")
            Me.columnLAN = MyBase.Columns("LAN")
            Me.columnIMEI = MyBase.Columns("IMEI")
            Me.columnLAN_AbilWiFi = MyBase.Columns("LAN_AbilWiFi")
            Me.columnLAN_NomeRete = MyBase.Columns("LAN_NomeRete")
            Me.columnLAN_Password = MyBase.Columns("LAN_Password")
            Me.columnLAN_TipoPassword = MyBase.Columns("LAN_TipoPassword")
            Me.columnLAN_TipoProtezione = MyBase.Columns("LAN_TipoProtezione")
            Me.columnMAC_Address = MyBase.Columns("MAC_Address")
            Me.columnIP_Address = MyBase.Columns("IP_Address")
            Me.columnSubnetMask = MyBase.Columns("SubnetMask")
            Me.columnGateway = MyBase.Columns("Gateway")
            Me.columnDNS1 = MyBase.Columns("DNS1")
            Me.columnDNS2 = MyBase.Columns("DNS2")
            Me.columnLAN_AbilWiFi2 = MyBase.Columns("LAN_AbilWiFi2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnTipoMaster = New Global.System.Data.DataColumn("TipoMaster", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMaster)
            Me.columnMatricola = New Global.System.Data.DataColumn("Matricola", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricola)
            Me.columnMatricolaOLD = New Global.System.Data.DataColumn("MatricolaOLD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricolaOLD)
            Me.columnFW = New Global.System.Data.DataColumn("FW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFW)
            Me.columnDataOra = New Global.System.Data.DataColumn("DataOra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOra)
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
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnNumTelMaster = New Global.System.Data.DataColumn("NumTelMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTelMaster)
            Me.columnNumTelSMS = New Global.System.Data.DataColumn("NumTelSMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTelSMS)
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
            Me.columnAbilChiamate = New Global.System.Data.DataColumn("AbilChiamate", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbilChiamate)
            Me.columnDataInst = New Global.System.Data.DataColumn("DataInst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInst)
            Me.columnXml = New Global.System.Data.DataColumn("Xml", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXml)
            Me.columnComunicazione = New Global.System.Data.DataColumn("Comunicazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunicazione)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnChiamataAut_Prog = New Global.System.Data.DataColumn("ChiamataAut_Prog", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChiamataAut_Prog)
            Me.columnChiamataAut_ReCall = New Global.System.Data.DataColumn("ChiamataAut_ReCall", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChiamataAut_ReCall)
            Me.columnChiamataAut_Dati = New Global.System.Data.DataColumn("ChiamataAut_Dati", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChiamataAut_Dati)
            Me.columnChiamataAut_StartTime = New Global.System.Data.DataColumn("ChiamataAut_StartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChiamataAut_StartTime)
            Me.columnChiamataAut_CallInt = New Global.System.Data.DataColumn("ChiamataAut_CallInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChiamataAut_CallInt)
            Me.columnChiamataAut_ReCallInt = New Global.System.Data.DataColumn("ChiamataAut_ReCallInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChiamataAut_ReCallInt)
            Me.columnChiamataAut_LastCall = New Global.System.Data.DataColumn("ChiamataAut_LastCall", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChiamataAut_LastCall)
            Me.columnChiamataAut_LastAlarm = New Global.System.Data.DataColumn("ChiamataAut_LastAlarm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChiamataAut_LastAlarm)
            Me.columnAbilGPRS = New Global.System.Data.DataColumn("AbilGPRS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbilGPRS)
            Me.columnAPN = New Global.System.Data.DataColumn("APN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPN)
            Me.columnGPRS_UserName = New Global.System.Data.DataColumn("GPRS_UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGPRS_UserName)
            Me.columnGPRS_Password = New Global.System.Data.DataColumn("GPRS_Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGPRS_Password)
            Me.columnIP_URL = New Global.System.Data.DataColumn("IP_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_URL)
            Me.columnNumPorta = New Global.System.Data.DataColumn("NumPorta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumPorta)
            Me.columnContatoreInd = New Global.System.Data.DataColumn("ContatoreInd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreInd)
            Me.columnFreqConn = New Global.System.Data.DataColumn("FreqConn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreqConn)
            Me.columnLAN = New Global.System.Data.DataColumn("LAN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAN)
            Me.columnIMEI = New Global.System.Data.DataColumn("IMEI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMEI)
            Me.columnLAN_AbilWiFi = New Global.System.Data.DataColumn("LAN_AbilWiFi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAN_AbilWiFi)
            Me.columnLAN_NomeRete = New Global.System.Data.DataColumn("LAN_NomeRete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAN_NomeRete)
            Me.columnLAN_Password = New Global.System.Data.DataColumn("LAN_Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAN_Password)
            Me.columnLAN_TipoPassword = New Global.System.Data.DataColumn("LAN_TipoPassword", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAN_TipoPassword)
            Me.columnLAN_TipoProtezione = New Global.System.Data.DataColumn("LAN_TipoProtezione", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAN_TipoProtezione)
            Me.columnMAC_Address = New Global.System.Data.DataColumn("MAC_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAC_Address)
            Me.columnIP_Address = New Global.System.Data.DataColumn("IP_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Address)
            Me.columnSubnetMask = New Global.System.Data.DataColumn("SubnetMask", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubnetMask)
            Me.columnGateway = New Global.System.Data.DataColumn("Gateway", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGateway)
            Me.columnDNS1 = New Global.System.Data.DataColumn("DNS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDNS1)
            Me.columnDNS2 = New Global.System.Data.DataColumn("DNS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDNS2)
            Me.columnLAN_AbilWiFi2 = New Global.System.Data.DataColumn("LAN_AbilWiFi2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAN_AbilWiFi2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDMaster}, true))
            Me.columnIDMaster.AllowDBNull = false
            Me.columnIDMaster.Unique = true
            Me.columnIDMaster.MaxLength = 100
            Me.columnMatricola.MaxLength = 100
            Me.columnMatricolaOLD.MaxLength = 100
            Me.columnFW.MaxLength = 100
            Me.columnDataOra.MaxLength = 100
            Me.columnDescrizione.MaxLength = 100
            Me.columnIndirizzo.MaxLength = 100
            Me.columnCitta.MaxLength = 100
            Me.columnProvincia.MaxLength = 100
            Me.columnNazione.MaxLength = 100
            Me.columnNote.MaxLength = 100
            Me.columnNumTelMaster.MaxLength = 100
            Me.columnNumTelSMS.MaxLength = 100
            Me.columnSMS1.MaxLength = 100
            Me.columnSMS2.MaxLength = 100
            Me.columnSMS3.MaxLength = 100
            Me.columnSMS4.MaxLength = 100
            Me.columnSMS5.MaxLength = 100
            Me.columnDataInst.MaxLength = 100
            Me.columnComunicazione.MaxLength = 10
            Me.columnUserName.MaxLength = 30
            Me.columnPassword.MaxLength = 7
            Me.columnChiamataAut_StartTime.MaxLength = 10
            Me.columnChiamataAut_CallInt.MaxLength = 10
            Me.columnChiamataAut_ReCallInt.MaxLength = 10
            Me.columnChiamataAut_LastCall.MaxLength = 100
            Me.columnChiamataAut_LastAlarm.MaxLength = 1000
            Me.columnAPN.MaxLength = 30
            Me.columnGPRS_UserName.MaxLength = 30
            Me.columnGPRS_Password.MaxLength = 30
            Me.columnIP_URL.MaxLength = 30
            Me.columnNumPorta.MaxLength = 5
            Me.columnIMEI.MaxLength = 30
            Me.columnLAN_NomeRete.MaxLength = 30
            Me.columnLAN_Password.MaxLength = 100
            Me.columnMAC_Address.MaxLength = 100
            Me.columnIP_Address.MaxLength = 100
            Me.columnSubnetMask.MaxLength = 100
            Me.columnGateway.MaxLength = 100
            Me.columnDNS1.MaxLength = 100
            Me.columnDNS2.MaxLength = 100
            Me.columnLAN_AbilWiFi2.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabAnagraficaMasterRow() As TabAnagraficaMasterRow
            Return CType(Me.NewRow,TabAnagraficaMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabAnagraficaMasterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabAnagraficaMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabAnagraficaMasterRowChangedEvent) Is Nothing) Then
                RaiseEvent TabAnagraficaMasterRowChanged(Me, New TabAnagraficaMasterRowChangeEvent(CType(e.Row,TabAnagraficaMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabAnagraficaMasterRowChangingEvent) Is Nothing) Then
                RaiseEvent TabAnagraficaMasterRowChanging(Me, New TabAnagraficaMasterRowChangeEvent(CType(e.Row,TabAnagraficaMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabAnagraficaMasterRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabAnagraficaMasterRowDeleted(Me, New TabAnagraficaMasterRowChangeEvent(CType(e.Row,TabAnagraficaMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabAnagraficaMasterRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabAnagraficaMasterRowDeleting(Me, New TabAnagraficaMasterRowChangeEvent(CType(e.Row,TabAnagraficaMasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabAnagraficaMasterRow(ByVal row As TabAnagraficaMasterRow)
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
            attribute2.FixedValue = "TabAnagraficaMasterDataTable"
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
        
        Private Sub TabAnagraficaMasterDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs)
            If (e.Column.ColumnName = Me.MatricolaOLDColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TabChiamateDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabChiamateRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnDataOra As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnDurata As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnSlave As Global.System.Data.DataColumn
        
        Private columnExtra As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabChiamate"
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
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDurata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SlaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSlave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabChiamateRow
            Get
                Return CType(Me.Rows(index),TabChiamateRow)
            End Get
        End Property
        
        Public Event TabChiamateRowChanging As TabChiamateRowChangeEventHandler
        
        Public Event TabChiamateRowChanged As TabChiamateRowChangeEventHandler
        
        Public Event TabChiamateRowDeleting As TabChiamateRowChangeEventHandler
        
        Public Event TabChiamateRowDeleted As TabChiamateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabChiamateRow(ByVal row As TabChiamateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabChiamateRow(ByVal IDMaster As String, ByVal DataOra As Date, ByVal Tipo As Byte, ByVal Durata As String, ByVal Descrizione As Short, ByVal Slave As String, ByVal Extra As String) As TabChiamateRow
            Dim rowTabChiamateRow As TabChiamateRow = CType(Me.NewRow,TabChiamateRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, DataOra, Tipo, Durata, Descrizione, Slave, Extra}
            rowTabChiamateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabChiamateRow)
            Return rowTabChiamateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDataOra(ByVal DataOra As Date) As TabChiamateRow
            Return CType(Me.Rows.Find(New Object() {DataOra}),TabChiamateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabChiamateDataTable = CType(MyBase.Clone,TabChiamateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabChiamateDataTable
        End Function
        
    End Class
    
End Class
