Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabStatoCaldaiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabStatoCaldaiaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnIndSlave1 = New Global.System.Data.DataColumn("IndSlave1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave1)
            Me.columnIndSlave2 = New Global.System.Data.DataColumn("IndSlave2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave2)
            Me.columnDataOra = New Global.System.Data.DataColumn("DataOra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOra)
            Me.columnStato = New Global.System.Data.DataColumn("Stato", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato)
            Me.columnInDigitali = New Global.System.Data.DataColumn("InDigitali", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInDigitali)
            Me.columnIn_NTC = New Global.System.Data.DataColumn("In_NTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn_NTC)
            Me.columnIn_PT1 = New Global.System.Data.DataColumn("In_PT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn_PT1)
            Me.columnIn_PT2 = New Global.System.Data.DataColumn("In_PT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn_PT2)
            Me.columnIn_PT3 = New Global.System.Data.DataColumn("In_PT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn_PT3)
            Me.columnIn_010V = New Global.System.Data.DataColumn("In_010V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn_010V)
            Me.columnOutDigit = New Global.System.Data.DataColumn("OutDigit", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutDigit)
            Me.columnRichiesteAttive = New Global.System.Data.DataColumn("RichiesteAttive", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRichiesteAttive)
            Me.columnTemperatura_PF1 = New Global.System.Data.DataColumn("Temperatura_PF1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura_PF1)
            Me.columnTemperatura_PF2 = New Global.System.Data.DataColumn("Temperatura_PF2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura_PF2)
            Me.columnTemperatura_010V = New Global.System.Data.DataColumn("Temperatura_010V", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura_010V)
            Me.columnTemperatura_Sanit = New Global.System.Data.DataColumn("Temperatura_Sanit", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura_Sanit)
            Me.columnTemperatura_Mix = New Global.System.Data.DataColumn("Temperatura_Mix", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura_Mix)
            Me.columnPotenza_Cascata = New Global.System.Data.DataColumn("Potenza_Cascata", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotenza_Cascata)
            Me.columnProgrammaOrario = New Global.System.Data.DataColumn("ProgrammaOrario", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgrammaOrario)
            Me.columnNumeroStart = New Global.System.Data.DataColumn("NumeroStart", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroStart)
            Me.columnOreFunz = New Global.System.Data.DataColumn("OreFunz", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreFunz)
            Me.columnForzatureAttive = New Global.System.Data.DataColumn("ForzatureAttive", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForzatureAttive)
            Me.columnTipoFunzionamento = New Global.System.Data.DataColumn("TipoFunzionamento", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFunzionamento)
            Me.columnTempSetManuale = New Global.System.Data.DataColumn("TempSetManuale", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempSetManuale)
            Me.columnSoglia_Alm_NTC_min = New Global.System.Data.DataColumn("Soglia_Alm_NTC_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_NTC_min)
            Me.columnSoglia_Alm_NTC_max = New Global.System.Data.DataColumn("Soglia_Alm_NTC_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_NTC_max)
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
            Me.columnSoglia_Alm_010V_min = New Global.System.Data.DataColumn("Soglia_Alm_010V_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_010V_min)
            Me.columnSoglia_Alm_010V_max = New Global.System.Data.DataColumn("Soglia_Alm_010V_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Alm_010V_max)
            Me.columnAlm_SMS = New Global.System.Data.DataColumn("Alm_SMS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlm_SMS)
            Me.columnRegistrazione = New Global.System.Data.DataColumn("Registrazione", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrazione)
            Me.columnInt_Registrazioni = New Global.System.Data.DataColumn("Int_Registrazioni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInt_Registrazioni)
            Me.columnNomeIn0_10V = New Global.System.Data.DataColumn("NomeIn0_10V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeIn0_10V)
            Me.columnTemperatura_ProgOr = New Global.System.Data.DataColumn("Temperatura_ProgOr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura_ProgOr)
            Me.columnTemperatura_Climatico = New Global.System.Data.DataColumn("Temperatura_Climatico", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura_Climatico)
            Me.columnTemperatura_Esterna = New Global.System.Data.DataColumn("Temperatura_Esterna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura_Esterna)
            Me.columnStadio_Modulazione = New Global.System.Data.DataColumn("Stadio_Modulazione", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStadio_Modulazione)
            Me.columnP_0_10V = New Global.System.Data.DataColumn("P_0_10V", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_0_10V)
            Me.columnContatoreTempoAttivazioneR1 = New Global.System.Data.DataColumn("ContatoreTempoAttivazioneR1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreTempoAttivazioneR1)
            Me.columnContatoreTempoAttivazioneR2 = New Global.System.Data.DataColumn("ContatoreTempoAttivazioneR2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreTempoAttivazioneR2)
            Me.columnTipoBruciatore = New Global.System.Data.DataColumn("TipoBruciatore", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoBruciatore)
            Me.columnFlagVari = New Global.System.Data.DataColumn("FlagVari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagVari)
            Me.columnUnitaMisura = New Global.System.Data.DataColumn("UnitaMisura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitaMisura)
            Me.columnDescrizioneInNTC = New Global.System.Data.DataColumn("DescrizioneInNTC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneInNTC)
            Me.columnDescrizioneInPT2 = New Global.System.Data.DataColumn("DescrizioneInPT2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneInPT2)
            Me.columnDescrizioneInPT3 = New Global.System.Data.DataColumn("DescrizioneInPT3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneInPT3)
            Me.columnDescrizioneIn010V = New Global.System.Data.DataColumn("DescrizioneIn010V", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneIn010V)
            Me.columnDescrizioneOutR1 = New Global.System.Data.DataColumn("DescrizioneOutR1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneOutR1)
            Me.columnDescrizioneOutR2 = New Global.System.Data.DataColumn("DescrizioneOutR2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneOutR2)
            Me.columnMix_SetPoint = New Global.System.Data.DataColumn("Mix_SetPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMix_SetPoint)
            Me.columnMix_TempAttuale = New Global.System.Data.DataColumn("Mix_TempAttuale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMix_TempAttuale)
            Me.columnMix_Apertura = New Global.System.Data.DataColumn("Mix_Apertura", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMix_Apertura)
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
            Me.columnAllarmi = New Global.System.Data.DataColumn("Allarmi", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllarmi)
            Me.columnTipoLettura = New Global.System.Data.DataColumn("TipoLettura", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoLettura)
            Me.columnImpostazProgrOraria = New Global.System.Data.DataColumn("ImpostazProgrOraria", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostazProgrOraria)
            Me.columnPotenzaSegnaleGSM = New Global.System.Data.DataColumn("PotenzaSegnaleGSM", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotenzaSegnaleGSM)
            Me.columnSoglia_Temp_SondaFumi = New Global.System.Data.DataColumn("Soglia_Temp_SondaFumi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoglia_Temp_SondaFumi)
            Me.columnContatore_PesoImpulso = New Global.System.Data.DataColumn("Contatore_PesoImpulso", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatore_PesoImpulso)
            Me.columnContatore_SogliaAllarme = New Global.System.Data.DataColumn("Contatore_SogliaAllarme", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatore_SogliaAllarme)
            Me.columnContatore_TempoReset = New Global.System.Data.DataColumn("Contatore_TempoReset", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatore_TempoReset)
            Me.columnContatore_Totale = New Global.System.Data.DataColumn("Contatore_Totale", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatore_Totale)
            Me.columnContatore_Parziale = New Global.System.Data.DataColumn("Contatore_Parziale", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatore_Parziale)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndSlave2, Me.columnIndSlave1, Me.columnDataOra}, true))
            Me.columnIDMaster.MaxLength = 100
            Me.columnIndSlave1.AllowDBNull = false
            Me.columnIndSlave2.AllowDBNull = false
            Me.columnDataOra.AllowDBNull = false
            Me.columnNomeIn0_10V.MaxLength = 100
            Me.columnUnitaMisura.MaxLength = 100
            Me.columnMix_SetPoint.MaxLength = 30
            Me.columnMix_TempAttuale.MaxLength = 30
            Me.columnSoglia_Temp_SondaFumi.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabStatoCaldaiaRow() As TabStatoCaldaiaRow
            Return CType(Me.NewRow,TabStatoCaldaiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabStatoCaldaiaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabStatoCaldaiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TabStatoCaldaiaRowChanged(Me, New TabStatoCaldaiaRowChangeEvent(CType(e.Row,TabStatoCaldaiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TabStatoCaldaiaRowChanging(Me, New TabStatoCaldaiaRowChangeEvent(CType(e.Row,TabStatoCaldaiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TabStatoCaldaiaRowDeleted(Me, New TabStatoCaldaiaRowChangeEvent(CType(e.Row,TabStatoCaldaiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TabStatoCaldaiaRowDeleting(Me, New TabStatoCaldaiaRowChangeEvent(CType(e.Row,TabStatoCaldaiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabStatoCaldaiaRow(ByVal row As TabStatoCaldaiaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = "TabStatoCaldaiaDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabAllarmiDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabAllarmiRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnIndSlave1 As Global.System.Data.DataColumn
        
        Private columnIndSlave2 As Global.System.Data.DataColumn
        
        Private columnDataOra As Global.System.Data.DataColumn
        
        Private columnTipoScheda As Global.System.Data.DataColumn
        
        Private columnAllarmi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabAllarmi"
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
        Public ReadOnly Property TipoSchedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoScheda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllarmiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllarmi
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabAllarmiRow
            Get
                Return CType(Me.Rows(index),TabAllarmiRow)
            End Get
        End Property
        
        Public Event TabAllarmiRowChanging As TabAllarmiRowChangeEventHandler
        
        Public Event TabAllarmiRowChanged As TabAllarmiRowChangeEventHandler
        
        Public Event TabAllarmiRowDeleting As TabAllarmiRowChangeEventHandler
        
        Public Event TabAllarmiRowDeleted As TabAllarmiRowChangeEventHandler
        
    End Class
    
    
End Class
