Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabGestioneImpiantoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabGestioneImpiantoRow)
        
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
            Me.columnLocazione = New Global.System.Data.DataColumn("Locazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocazione)
            Me.columnRevFW = New Global.System.Data.DataColumn("RevFW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevFW)
            Me.columnContatoreConfig = New Global.System.Data.DataColumn("ContatoreConfig", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreConfig)
            Me.columnLingua = New Global.System.Data.DataColumn("Lingua", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLingua)
            Me.columnSondaExt = New Global.System.Data.DataColumn("SondaExt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSondaExt)
            Me.columnImpostazioneIngressi = New Global.System.Data.DataColumn("ImpostazioneIngressi", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostazioneIngressi)
            Me.columnValore0V = New Global.System.Data.DataColumn("Valore0V", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore0V)
            Me.columnValore10V = New Global.System.Data.DataColumn("Valore10V", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore10V)
            Me.columnValore4mA = New Global.System.Data.DataColumn("Valore4mA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore4mA)
            Me.columnValore20mA = New Global.System.Data.DataColumn("Valore20mA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore20mA)
            Me.columnSoglia_Alm_PT1_min = New Global.System.Data.DataColumn("Soglia_Alm_PT1_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_PT1_min)
            Me.columnSoglia_Alm_PT1_max = New Global.System.Data.DataColumn("Soglia_Alm_PT1_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_PT1_max)
            Me.columnSoglia_Alm_PT2_min = New Global.System.Data.DataColumn("Soglia_Alm_PT2_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_PT2_min)
            Me.columnSoglia_Alm_PT2_max = New Global.System.Data.DataColumn("Soglia_Alm_PT2_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_PT2_max)
            Me.columnSoglia_Alm_PT3_min = New Global.System.Data.DataColumn("Soglia_Alm_PT3_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_PT3_min)
            Me.columnSoglia_Alm_PT3_max = New Global.System.Data.DataColumn("Soglia_Alm_PT3_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_PT3_max)
            Me.columnSoglia_Alm_NTC_min = New Global.System.Data.DataColumn("Soglia_Alm_NTC_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_NTC_min)
            Me.columnSoglia_Alm_NTC_max = New Global.System.Data.DataColumn("Soglia_Alm_NTC_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_NTC_max)
            Me.columnSoglia_Alm_0_10V_min = New Global.System.Data.DataColumn("Soglia_Alm_0_10V_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_0_10V_min)
            Me.columnSoglia_Alm_0_10V_max = New Global.System.Data.DataColumn("Soglia_Alm_0_10V_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_0_10V_max)
            Me.columnSoglia_Alm_4_20mA_min = New Global.System.Data.DataColumn("Soglia_Alm_4_20mA_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_4_20mA_min)
            Me.columnSoglia_Alm_4_20mA_max = New Global.System.Data.DataColumn("Soglia_Alm_4_20mA_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_4_20mA_max)
            Me.columnAbilitazSMS_Alm = New Global.System.Data.DataColumn("AbilitazSMS_Alm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbilitazSMS_Alm)
            Me.columnDescr_In_PT1 = New Global.System.Data.DataColumn("Descr_In_PT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr_In_PT1)
            Me.columnDescr_In_PT2 = New Global.System.Data.DataColumn("Descr_In_PT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr_In_PT2)
            Me.columnDescr_In_PT3 = New Global.System.Data.DataColumn("Descr_In_PT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr_In_PT3)
            Me.columnDescr_In_NTC = New Global.System.Data.DataColumn("Descr_In_NTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr_In_NTC)
            Me.columnDescr_In_0_10V = New Global.System.Data.DataColumn("Descr_In_0_10V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr_In_0_10V)
            Me.columnDescr_In_4_20mA = New Global.System.Data.DataColumn("Descr_In_4_20mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr_In_4_20mA)
            Me.columnUnitaMisura_PT1 = New Global.System.Data.DataColumn("UnitaMisura_PT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitaMisura_PT1)
            Me.columnUnitaMisura_PT2 = New Global.System.Data.DataColumn("UnitaMisura_PT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitaMisura_PT2)
            Me.columnUnitaMisura_PT3 = New Global.System.Data.DataColumn("UnitaMisura_PT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitaMisura_PT3)
            Me.columnUnitaMisura_NTC = New Global.System.Data.DataColumn("UnitaMisura_NTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitaMisura_NTC)
            Me.columnUnitaMisura_0_10V = New Global.System.Data.DataColumn("UnitaMisura_0_10V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitaMisura_0_10V)
            Me.columnUnitaMisura_4_20mA = New Global.System.Data.DataColumn("UnitaMisura_4_20mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitaMisura_4_20mA)
            Me.columnDescrOut_P1 = New Global.System.Data.DataColumn("DescrOut_P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOut_P1)
            Me.columnDescrOut_P2 = New Global.System.Data.DataColumn("DescrOut_P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOut_P2)
            Me.columnDescrOut_PM = New Global.System.Data.DataColumn("DescrOut_PM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOut_PM)
            Me.columnDescrOut_V1 = New Global.System.Data.DataColumn("DescrOut_V1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOut_V1)
            Me.columnDescrOut_V2 = New Global.System.Data.DataColumn("DescrOut_V2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOut_V2)
            Me.columnDescrOut_0_10V = New Global.System.Data.DataColumn("DescrOut_0_10V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOut_0_10V)
            Me.columnDescrOut_4_20mA = New Global.System.Data.DataColumn("DescrOut_4_20mA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOut_4_20mA)
            Me.columnImpostazProgOraria = New Global.System.Data.DataColumn("ImpostazProgOraria", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostazProgOraria)
            Me.columnDataInizioInverno = New Global.System.Data.DataColumn("DataInizioInverno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioInverno)
            Me.columnDataFineInverno = New Global.System.Data.DataColumn("DataFineInverno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataFineInverno)
            Me.columnDataInizioEstate = New Global.System.Data.DataColumn("DataInizioEstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioEstate)
            Me.columnDataFineEstate = New Global.System.Data.DataColumn("DataFineEstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataFineEstate)
            Me.columnTipoFunzionamento = New Global.System.Data.DataColumn("TipoFunzionamento", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFunzionamento)
            Me.columnOffsetNTC = New Global.System.Data.DataColumn("OffsetNTC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffsetNTC)
            Me.columnOffsetPT1 = New Global.System.Data.DataColumn("OffsetPT1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffsetPT1)
            Me.columnOffsetPT2 = New Global.System.Data.DataColumn("OffsetPT2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffsetPT2)
            Me.columnOffsetPT3 = New Global.System.Data.DataColumn("OffsetPT3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffsetPT3)
            Me.columnRegistrazione = New Global.System.Data.DataColumn("Registrazione", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrazione)
            Me.columnInt_Registrazione = New Global.System.Data.DataColumn("Int_Registrazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInt_Registrazione)
            Me.columnAlm_FlagVari_PT1 = New Global.System.Data.DataColumn("Alm_FlagVari_PT1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_FlagVari_PT1)
            Me.columnAlm_InDgt_PT1 = New Global.System.Data.DataColumn("Alm_InDgt_PT1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_InDgt_PT1)
            Me.columnAlm_Ritardo_PT1 = New Global.System.Data.DataColumn("Alm_Ritardo_PT1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_Ritardo_PT1)
            Me.columnAlm_FlagVari_PT2 = New Global.System.Data.DataColumn("Alm_FlagVari_PT2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_FlagVari_PT2)
            Me.columnAlm_InDgt_PT2 = New Global.System.Data.DataColumn("Alm_InDgt_PT2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_InDgt_PT2)
            Me.columnAlm_Ritardo_PT2 = New Global.System.Data.DataColumn("Alm_Ritardo_PT2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_Ritardo_PT2)
            Me.columnAlm_FlagVari_PT3 = New Global.System.Data.DataColumn("Alm_FlagVari_PT3", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_FlagVari_PT3)
            Me.columnAlm_InDgt_PT3 = New Global.System.Data.DataColumn("Alm_InDgt_PT3", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_InDgt_PT3)
            Me.columnAlm_Ritardo_PT3 = New Global.System.Data.DataColumn("Alm_Ritardo_PT3", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_Ritardo_PT3)
            Me.columnAlm_FlagVari_NTC = New Global.System.Data.DataColumn("Alm_FlagVari_NTC", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_FlagVari_NTC)
            Me.columnAlm_InDgt_NTC = New Global.System.Data.DataColumn("Alm_InDgt_NTC", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_InDgt_NTC)
            Me.columnAlm_Ritardo_NTC = New Global.System.Data.DataColumn("Alm_Ritardo_NTC", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_Ritardo_NTC)
            Me.columnAlm_FlagVari_0_10V = New Global.System.Data.DataColumn("Alm_FlagVari_0_10V", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_FlagVari_0_10V)
            Me.columnAlm_InDgt_0_10V = New Global.System.Data.DataColumn("Alm_InDgt_0_10V", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_InDgt_0_10V)
            Me.columnAlm_Ritardo_0_10V = New Global.System.Data.DataColumn("Alm_Ritardo_0_10V", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_Ritardo_0_10V)
            Me.columnAlm_FlagVari_4_20mA = New Global.System.Data.DataColumn("Alm_FlagVari_4_20mA", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_FlagVari_4_20mA)
            Me.columnAlm_InDgt_4_20mA = New Global.System.Data.DataColumn("Alm_InDgt_4_20mA", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_InDgt_4_20mA)
            Me.columnAlm_Ritardo_4_20mA = New Global.System.Data.DataColumn("Alm_Ritardo_4_20mA", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_Ritardo_4_20mA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndSlave1, Me.columnIndSlave2}, true))
            Me.columnIDMaster.MaxLength = 100
            Me.columnIndSlave1.AllowDBNull = false
            Me.columnIndSlave2.AllowDBNull = false
            Me.columnMatricola.MaxLength = 100
            Me.columnLocazione.MaxLength = 100
            Me.columnRevFW.MaxLength = 100
            Me.columnDescr_In_PT1.MaxLength = 100
            Me.columnDescr_In_PT2.MaxLength = 100
            Me.columnDescr_In_PT3.MaxLength = 100
            Me.columnDescr_In_NTC.MaxLength = 100
            Me.columnDescr_In_0_10V.MaxLength = 100
            Me.columnDescr_In_4_20mA.MaxLength = 100
            Me.columnUnitaMisura_PT1.MaxLength = 100
            Me.columnUnitaMisura_PT2.MaxLength = 100
            Me.columnUnitaMisura_PT3.MaxLength = 100
            Me.columnUnitaMisura_NTC.MaxLength = 100
            Me.columnUnitaMisura_0_10V.MaxLength = 100
            Me.columnUnitaMisura_4_20mA.MaxLength = 100
            Me.columnDescrOut_P1.MaxLength = 100
            Me.columnDescrOut_P2.MaxLength = 100
            Me.columnDescrOut_PM.MaxLength = 100
            Me.columnDescrOut_V1.MaxLength = 100
            Me.columnDescrOut_V2.MaxLength = 100
            Me.columnDescrOut_0_10V.MaxLength = 100
            Me.columnDescrOut_4_20mA.MaxLength = 100
            Me.columnDataInizioInverno.MaxLength = 100
            Me.columnDataFineInverno.MaxLength = 100
            Me.columnDataInizioEstate.MaxLength = 100
            Me.columnDataFineEstate.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabGestioneImpiantoRow() As TabGestioneImpiantoRow
            Return CType(Me.NewRow,TabGestioneImpiantoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabGestioneImpiantoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabGestioneImpiantoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabGestioneImpiantoRowChangedEvent) Is Nothing) Then
                RaiseEvent TabGestioneImpiantoRowChanged(Me, New TabGestioneImpiantoRowChangeEvent(CType(e.Row,TabGestioneImpiantoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabGestioneImpiantoRowChangingEvent) Is Nothing) Then
                RaiseEvent TabGestioneImpiantoRowChanging(Me, New TabGestioneImpiantoRowChangeEvent(CType(e.Row,TabGestioneImpiantoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabGestioneImpiantoRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabGestioneImpiantoRowDeleted(Me, New TabGestioneImpiantoRowChangeEvent(CType(e.Row,TabGestioneImpiantoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabGestioneImpiantoRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabGestioneImpiantoRowDeleting(Me, New TabGestioneImpiantoRowChangeEvent(CType(e.Row,TabGestioneImpiantoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabGestioneImpiantoRow(ByVal row As TabGestioneImpiantoRow)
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
            attribute2.FixedValue = "TabGestioneImpiantoDataTable"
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
        
        Private Sub TabGestioneImpiantoDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.Descr_In_PT2Column.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TabInstallazioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabInstallazioneRow)
        
        Private columnIDInst As Global.System.Data.DataColumn
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabInstallazione"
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
        Public ReadOnly Property IDInstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDInst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDMasterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDMaster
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabInstallazioneRow
            Get
                Return CType(Me.Rows(index),TabInstallazioneRow)
            End Get
        End Property
        
        Public Event TabInstallazioneRowChanging As TabInstallazioneRowChangeEventHandler
        
        Public Event TabInstallazioneRowChanged As TabInstallazioneRowChangeEventHandler
        
        Public Event TabInstallazioneRowDeleting As TabInstallazioneRowChangeEventHandler
        
        Public Event TabInstallazioneRowDeleted As TabInstallazioneRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabInstallazioneRow(ByVal row As TabInstallazioneRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabInstallazioneRow(ByVal IDInst As String, ByVal IDMaster As String) As TabInstallazioneRow
            Dim rowTabInstallazioneRow As TabInstallazioneRow = CType(Me.NewRow,TabInstallazioneRow)
            Dim columnValuesArray() As Object = New Object() {IDInst, IDMaster}
            rowTabInstallazioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabInstallazioneRow)
            Return rowTabInstallazioneRow
        End Function
        
    End Class
    
End Class
