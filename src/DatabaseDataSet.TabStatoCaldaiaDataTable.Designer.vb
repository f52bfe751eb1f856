Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabSlaveBririzoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabSlaveBririzoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDMaster = New Global.System.Data.DataColumn("IDMaster", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMaster)
            Me.columnIndSlave1 = New Global.System.Data.DataColumn("IndSlave1", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave1)
            Me.columnMatricola = New Global.System.Data.DataColumn("Matricola", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricola)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnFWSlave = New Global.System.Data.DataColumn("FWSlave", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWSlave)
            Me.columnFWKronos = New Global.System.Data.DataColumn("FWKronos", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWKronos)
            Me.columnDataInstCont = New Global.System.Data.DataColumn("DataInstCont", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInstCont)
            Me.columnNumSerieCont = New Global.System.Data.DataColumn("NumSerieCont", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSerieCont)
            Me.columnLocazione = New Global.System.Data.DataColumn("Locazione", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocazione)
            Me.columnImpostazKronos = New Global.System.Data.DataColumn("ImpostazKronos", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostazKronos)
            Me.columnSMS = New Global.System.Data.DataColumn("SMS", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMS)
            Me.columnInquilino = New Global.System.Data.DataColumn("Inquilino", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInquilino)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnLingua = New Global.System.Data.DataColumn("Lingua", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLingua)
            Me.columnFlag = New Global.System.Data.DataColumn("Flag", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnContatoreConfig = New Global.System.Data.DataColumn("ContatoreConfig", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreConfig)
            Me.columnTipoClima = New Global.System.Data.DataColumn("TipoClima", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoClima)
            Me.columnImpostazioniClima = New Global.System.Data.DataColumn("ImpostazioniClima", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostazioniClima)
            Me.columnTminRisc = New Global.System.Data.DataColumn("TminRisc", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTminRisc)
            Me.columnTmaxRisc = New Global.System.Data.DataColumn("TmaxRisc", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTmaxRisc)
            Me.columnSetMandRisc = New Global.System.Data.DataColumn("SetMandRisc", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetMandRisc)
            Me.columnTminRaffr = New Global.System.Data.DataColumn("TminRaffr", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTminRaffr)
            Me.columnTmaxRaffr = New Global.System.Data.DataColumn("TmaxRaffr", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTmaxRaffr)
            Me.columnSetMandRaffr = New Global.System.Data.DataColumn("SetMandRaffr", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetMandRaffr)
            Me.columnSetSanitario = New Global.System.Data.DataColumn("SetSanitario", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetSanitario)
            Me.columnCurvaClima = New Global.System.Data.DataColumn("CurvaClima", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurvaClima)
            Me.columnNumSerieCont2 = New Global.System.Data.DataColumn("NumSerieCont2", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSerieCont2)
            Me.columnIndSlave2 = New Global.System.Data.DataColumn("IndSlave2", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndSlave2)
            Me.columnContatoreImpulsi1 = New Global.System.Data.DataColumn("ContatoreImpulsi1", GetType(System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreImpulsi1)
            Me.columnContatoreImpulsi2 = New Global.System.Data.DataColumn("ContatoreImpulsi2", GetType(System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreImpulsi2)
            Me.columnContatoreImpulsi3 = New Global.System.Data.DataColumn("ContatoreImpulsi3", GetType(System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoreImpulsi3)
            Me.columnSogliaUmidita = New Global.System.Data.DataColumn("SogliaUmidita", GetType(System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSogliaUmidita)
            Me.columnOffsetUmidita = New Global.System.Data.DataColumn("OffsetUmidita", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffsetUmidita)
            Me.columnMatricola_eKronos = New Global.System.Data.DataColumn("Matricola_eKronos", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricola_eKronos)
            Me.columnOpzioniSchemaImpianto = New Global.System.Data.DataColumn("OpzioniSchemaImpianto", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpzioniSchemaImpianto)
            Me.columnK_TempAntigelo = New Global.System.Data.DataColumn("K_TempAntigelo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_TempAntigelo)
            Me.columnK_LimiteComfort_Inv = New Global.System.Data.DataColumn("K_LimiteComfort_Inv", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_LimiteComfort_Inv)
            Me.columnK_LimiteComfort_Est = New Global.System.Data.DataColumn("K_LimiteComfort_Est", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_LimiteComfort_Est)
            Me.columnK_LimiteRidotto_Inv = New Global.System.Data.DataColumn("K_LimiteRidotto_Inv", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_LimiteRidotto_Inv)
            Me.columnK_LimiteRidotto_Est = New Global.System.Data.DataColumn("K_LimiteRidotto_Est", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_LimiteRidotto_Est)
            Me.columnK_LimiteManuale_Inv = New Global.System.Data.DataColumn("K_LimiteManuale_Inv", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_LimiteManuale_Inv)
            Me.columnK_LimiteManuale_Est = New Global.System.Data.DataColumn("K_LimiteManuale_Est", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_LimiteManuale_Est)
            Me.columnK_LimiteAntigelo = New Global.System.Data.DataColumn("K_LimiteAntigelo", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_LimiteAntigelo)
            Me.columnKZ1_TempManuale = New Global.System.Data.DataColumn("KZ1_TempManuale", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ1_TempManuale)
            Me.columnKZ1_TempComfort_Inv = New Global.System.Data.DataColumn("KZ1_TempComfort_Inv", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ1_TempComfort_Inv)
            Me.columnKZ1_TempComfort_Est = New Global.System.Data.DataColumn("KZ1_TempComfort_Est", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ1_TempComfort_Est)
            Me.columnKZ1_TempRidotto_Inv = New Global.System.Data.DataColumn("KZ1_TempRidotto_Inv", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ1_TempRidotto_Inv)
            Me.columnKZ1_TempRidotto_Est = New Global.System.Data.DataColumn("KZ1_TempRidotto_Est", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ1_TempRidotto_Est)
            Me.columnKZ1_OffsetSonda = New Global.System.Data.DataColumn("KZ1_OffsetSonda", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ1_OffsetSonda)
            Me.columnKZ2_TempManuale = New Global.System.Data.DataColumn("KZ2_TempManuale", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ2_TempManuale)
            Me.columnKZ2_TempComfort_Inv = New Global.System.Data.DataColumn("KZ2_TempComfort_Inv", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ2_TempComfort_Inv)
            Me.columnKZ2_TempComfort_Est = New Global.System.Data.DataColumn("KZ2_TempComfort_Est", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ2_TempComfort_Est)
            Me.columnKZ2_TempRidotto_Inv = New Global.System.Data.DataColumn("KZ2_TempRidotto_Inv", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ2_TempRidotto_Inv)
            Me.columnKZ2_TempRidotto_Est = New Global.System.Data.DataColumn("KZ2_TempRidotto_Est", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ2_TempRidotto_Est)
            Me.columnKZ2_OffsetSonda = New Global.System.Data.DataColumn("KZ2_OffsetSonda", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ2_OffsetSonda)
            Me.columnKZ1_Impostazioni = New Global.System.Data.DataColumn("KZ1_Impostazioni", GetType(System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ1_Impostazioni)
            Me.columnKZ2_Impostazioni = New Global.System.Data.DataColumn("KZ2_Impostazioni", GetType(System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ2_Impostazioni)
            Me.columnK_AbilGen = New Global.System.Data.DataColumn("K_AbilGen", GetType(System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_AbilGen)
            Me.columnTollerAllTraf = New Global.System.Data.DataColumn("TollerAllTraf", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTollerAllTraf)
            Me.columnOpzEmbedded = New Global.System.Data.DataColumn("OpzEmbedded", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpzEmbedded)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndSlave1}, true))
            Me.columnIDMaster.MaxLength = 100
            Me.columnIndSlave1.AllowDBNull = false
            Me.columnIndSlave1.Unique = true
            Me.columnMatricola.MaxLength = 100
            Me.columnFWSlave.MaxLength = 100
            Me.columnFWKronos.MaxLength = 100
            Me.columnLocazione.MaxLength = 100
            Me.columnSMS.MaxLength = 100
            Me.columnInquilino.MaxLength = 100
            Me.columnNote.MaxLength = 100
            Me.columnMatricola_eKronos.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTabSlaveBririzoRow() As TabSlaveBririzoRow
            Return CType(Me.NewRow,TabSlaveBririzoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabSlaveBririzoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabSlaveBririzoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TabSlaveBririzoRowChanged(Me, New TabSlaveBririzoRowChangeEvent(CType(e.Row,TabSlaveBririzoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TabSlaveBririzoRowChanging(Me, New TabSlaveBririzoRowChangeEvent(CType(e.Row,TabSlaveBririzoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TabSlaveBririzoRowDeleted(Me, New TabSlaveBririzoRowChangeEvent(CType(e.Row,TabSlaveBririzoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TabSlaveBririzoRowDeleting(Me, New TabSlaveBririzoRowChangeEvent(CType(e.Row,TabSlaveBririzoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTabSlaveBririzoRow(ByVal row As TabSlaveBririzoRow)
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
            attribute2.FixedValue = "TabSlaveBririzoDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabStatoCaldaiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabStatoCaldaiaRow)
        
        Private columnIDMaster As Global.System.Data.DataColumn
        
        Private columnIndSlave1 As Global.System.Data.DataColumn
        
        Private columnIndSlave2 As Global.System.Data.DataColumn
        
        Private columnDataOra As Global.System.Data.DataColumn
        
        Private columnStato As Global.System.Data.DataColumn
        
        Private columnInDigitali As Global.System.Data.DataColumn
        
        Private columnIn_NTC As Global.System.Data.DataColumn
        
        Private columnIn_PT1 As Global.System.Data.DataColumn
        
        Private columnIn_PT2 As Global.System.Data.DataColumn
        
        Private columnIn_PT3 As Global.System.Data.DataColumn
        
        Private columnIn_010V As Global.System.Data.DataColumn
        
        Private columnOutDigit As Global.System.Data.DataColumn
        
        Private columnRichiesteAttive As Global.System.Data.DataColumn
        
        Private columnTemperatura_PF1 As Global.System.Data.DataColumn
        
        Private columnTemperatura_PF2 As Global.System.Data.DataColumn
        
        Private columnTemperatura_010V As Global.System.Data.DataColumn
        
        Private columnTemperatura_Sanit As Global.System.Data.DataColumn
        
        Private columnTemperatura_Mix As Global.System.Data.DataColumn
        
        Private columnPotenza_Cascata As Global.System.Data.DataColumn
        
        Private columnProgrammaOrario As Global.System.Data.DataColumn
        
        Private columnNumeroStart As Global.System.Data.DataColumn
        
        Private columnOreFunz As Global.System.Data.DataColumn
        
        Private columnForzatureAttive As Global.System.Data.DataColumn
        
        Private columnTipoFunzionamento As Global.System.Data.DataColumn
        
        Private columnTempSetManuale As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_NTC_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_NTC_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT1_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT1_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT2_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT2_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT3_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_PT3_max As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_010V_min As Global.System.Data.DataColumn
        
        Private columnSoglia_Alm_010V_max As Global.System.Data.DataColumn
        
        Private columnAlm_SMS As Global.System.Data.DataColumn
        
        Private columnRegistrazione As Global.System.Data.DataColumn
        
        Private columnInt_Registrazioni As Global.System.Data.DataColumn
        
        Private columnNomeIn0_10V As Global.System.Data.DataColumn
        
        Private columnTemperatura_ProgOr As Global.System.Data.DataColumn
        
        Private columnTemperatura_Climatico As Global.System.Data.DataColumn
        
        Private columnTemperatura_Esterna As Global.System.Data.DataColumn
        
        Private columnStadio_Modulazione As Global.System.Data.DataColumn
        
        Private columnP_0_10V As Global.System.Data.DataColumn
        
        Private columnContatoreTempoAttivazioneR1 As Global.System.Data.DataColumn
        
        Private columnContatoreTempoAttivazioneR2 As Global.System.Data.DataColumn
        
        Private columnTipoBruciatore As Global.System.Data.DataColumn
        
        Private columnFlagVari As Global.System.Data.DataColumn
        
        Private columnUnitaMisura As Global.System.Data.DataColumn
        
        Private columnDescrizioneInNTC As Global.System.Data.DataColumn
        
        Private columnDescrizioneInPT2 As Global.System.Data.DataColumn
        
        Private columnDescrizioneInPT3 As Global.System.Data.DataColumn
        
        Private columnDescrizioneIn010V As Global.System.Data.DataColumn
        
        Private columnDescrizioneOutR1 As Global.System.Data.DataColumn
        
        Private columnDescrizioneOutR2 As Global.System.Data.DataColumn
        
        Private columnMix_SetPoint As Global.System.Data.DataColumn
        
        Private columnMix_TempAttuale As Global.System.Data.DataColumn
        
        Private columnMix_Apertura As Global.System.Data.DataColumn
        
        Private columnAlm_FlagVari_PT1 As Global.System.Data.DataColumn
        
        Private columnAlm_InDgt_PT1 As Global.System.Data.DataColumn
        
        Private columnAlm_Ritardo_PT1 As Global.System.Data.DataColumn
        
        Private columnAlm_FlagVari_PT2 As Global.System.Data.DataColumn
        
        Private columnAlm_InDgt_PT2 As Global.System.Data.DataColumn
        
        Private columnAlm_Ritardo_PT2 As Global.System.Data.DataColumn
        
        Private columnAlm_FlagVari_PT3 As Global.System.Data.DataColumn
        
        Private columnAlm_InDgt_PT3 As Global.System.Data.DataColumn
        
        Private columnAlm_Ritardo_PT3 As Global.System.Data.DataColumn
        
        Private columnAlm_FlagVari_NTC As Global.System.Data.DataColumn
        
        Private columnAlm_InDgt_NTC As Global.System.Data.DataColumn
        
        Private columnAlm_Ritardo_NTC As Global.System.Data.DataColumn
        
        Private columnAlm_FlagVari_0_10V As Global.System.Data.DataColumn
        
        Private columnAlm_InDgt_0_10V As Global.System.Data.DataColumn
        
        Private columnAlm_Ritardo_0_10V As Global.System.Data.DataColumn
        
        Private columnAllarmi As Global.System.Data.DataColumn
        
        Private columnTipoLettura As Global.System.Data.DataColumn
        
        Private columnImpostazProgrOraria As Global.System.Data.DataColumn
        
        Private columnPotenzaSegnaleGSM As Global.System.Data.DataColumn
        
        Private columnSoglia_Temp_SondaFumi As Global.System.Data.DataColumn
        
        Private columnContatore_PesoImpulso As Global.System.Data.DataColumn
        
        Private columnContatore_SogliaAllarme As Global.System.Data.DataColumn
        
        Private columnContatore_TempoReset As Global.System.Data.DataColumn
        
        Private columnContatore_Totale As Global.System.Data.DataColumn
        
        Private columnContatore_Parziale As Global.System.Data.DataColumn
        
        Public Event TabStatoCaldaiaRowChanging As TabStatoCaldaiaRowChangeEventHandler
        
        Public Event TabStatoCaldaiaRowChanged As TabStatoCaldaiaRowChangeEventHandler
        
        Public Event TabStatoCaldaiaRowDeleting As TabStatoCaldaiaRowChangeEventHandler
        
        Public Event TabStatoCaldaiaRowDeleted As TabStatoCaldaiaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabStatoCaldaia"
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
        Public ReadOnly Property StatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InDigitaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInDigitali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In_NTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn_NTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In_PT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn_PT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In_PT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn_PT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In_PT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn_PT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property In_010VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn_010V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutDigitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutDigit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RichiesteAttiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRichiesteAttive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperatura_PF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura_PF1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperatura_PF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura_PF2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperatura_010VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura_010V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperatura_SanitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura_Sanit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temperatura_MixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura_Mix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Potenza_CascataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenza_Cascata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProgrammaOrarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgrammaOrario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OreFunzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOreFunz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForzatureAttiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForzatureAttive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoFunzionamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoFunzionamento
            End Get
        End Property
        
    End Class
    
End Class
