Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabStatoCaldaiaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_FlagVari_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_0_10V' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_FlagVari_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_InDgt_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_0_10V' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_InDgt_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_Ritardo_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_0_10V' nella tabella 'TabStatoCaldaia' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_Ritardo_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allarmi() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.AllarmiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Allarmi' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.AllarmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoLettura() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.TipoLetturaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoLettura' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.TipoLetturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpostazProgrOraria() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.ImpostazProgrOrariaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpostazProgrOraria' nella tabella 'TabStatoCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.ImpostazProgrOrariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PotenzaSegnaleGSM() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.PotenzaSegnaleGSMColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PotenzaSegnaleGSM' nella tabella 'TabStatoCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.PotenzaSegnaleGSMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Temp_SondaFumi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Soglia_Temp_SondaFumiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Temp_SondaFumi' nella tabella 'TabStatoCaldaia' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Soglia_Temp_SondaFumiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contatore_PesoImpulso() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Contatore_PesoImpulsoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contatore_PesoImpulso' nella tabella 'TabStatoCaldaia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Contatore_PesoImpulsoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contatore_SogliaAllarme() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Contatore_SogliaAllarmeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contatore_SogliaAllarme' nella tabella 'TabStatoCaldaia' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Contatore_SogliaAllarmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contatore_TempoReset() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Contatore_TempoResetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contatore_TempoReset' nella tabella 'TabStatoCaldaia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Contatore_TempoResetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contatore_Totale() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Contatore_TotaleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contatore_Totale' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Contatore_TotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contatore_Parziale() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Contatore_ParzialeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contatore_Parziale' nella tabella 'TabStatoCaldaia' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Contatore_ParzialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabStatoCaldaia.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.StatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoNull()
            Me(Me.tableTabStatoCaldaia.StatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInDigitaliNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.InDigitaliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInDigitaliNull()
            Me(Me.tableTabStatoCaldaia.InDigitaliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.In_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn_NTCNull()
            Me(Me.tableTabStatoCaldaia.In_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.In_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn_PT1Null()
            Me(Me.tableTabStatoCaldaia.In_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.In_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn_PT2Null()
            Me(Me.tableTabStatoCaldaia.In_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.In_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn_PT3Null()
            Me(Me.tableTabStatoCaldaia.In_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn_010VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.In_010VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn_010VNull()
            Me(Me.tableTabStatoCaldaia.In_010VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutDigitNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.OutDigitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutDigitNull()
            Me(Me.tableTabStatoCaldaia.OutDigitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRichiesteAttiveNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.RichiesteAttiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRichiesteAttiveNull()
            Me(Me.tableTabStatoCaldaia.RichiesteAttiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatura_PF1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Temperatura_PF1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatura_PF1Null()
            Me(Me.tableTabStatoCaldaia.Temperatura_PF1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatura_PF2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Temperatura_PF2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatura_PF2Null()
            Me(Me.tableTabStatoCaldaia.Temperatura_PF2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatura_010VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Temperatura_010VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatura_010VNull()
            Me(Me.tableTabStatoCaldaia.Temperatura_010VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatura_SanitNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Temperatura_SanitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatura_SanitNull()
            Me(Me.tableTabStatoCaldaia.Temperatura_SanitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatura_MixNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Temperatura_MixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatura_MixNull()
            Me(Me.tableTabStatoCaldaia.Temperatura_MixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPotenza_CascataNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Potenza_CascataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPotenza_CascataNull()
            Me(Me.tableTabStatoCaldaia.Potenza_CascataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgrammaOrarioNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.ProgrammaOrarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgrammaOrarioNull()
            Me(Me.tableTabStatoCaldaia.ProgrammaOrarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroStartNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.NumeroStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroStartNull()
            Me(Me.tableTabStatoCaldaia.NumeroStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOreFunzNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.OreFunzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOreFunzNull()
            Me(Me.tableTabStatoCaldaia.OreFunzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForzatureAttiveNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.ForzatureAttiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForzatureAttiveNull()
            Me(Me.tableTabStatoCaldaia.ForzatureAttiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoFunzionamentoNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.TipoFunzionamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoFunzionamentoNull()
            Me(Me.tableTabStatoCaldaia.TipoFunzionamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempSetManualeNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.TempSetManualeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempSetManualeNull()
            Me(Me.tableTabStatoCaldaia.TempSetManualeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_NTC_minNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Soglia_Alm_NTC_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_NTC_minNull()
            Me(Me.tableTabStatoCaldaia.Soglia_Alm_NTC_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_NTC_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Soglia_Alm_NTC_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_NTC_maxNull()
            Me(Me.tableTabStatoCaldaia.Soglia_Alm_NTC_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT1_minNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Soglia_Alm_PT1_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT1_minNull()
            Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT1_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT1_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Soglia_Alm_PT1_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT1_maxNull()
            Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT1_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT2_minNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Soglia_Alm_PT2_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT2_minNull()
            Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT2_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT2_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Soglia_Alm_PT2_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT2_maxNull()
            Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT2_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT3_minNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Soglia_Alm_PT3_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT3_minNull()
            Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT3_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT3_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Soglia_Alm_PT3_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT3_maxNull()
            Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT3_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_010V_minNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Soglia_Alm_010V_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_010V_minNull()
            Me(Me.tableTabStatoCaldaia.Soglia_Alm_010V_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_010V_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Soglia_Alm_010V_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_010V_maxNull()
            Me(Me.tableTabStatoCaldaia.Soglia_Alm_010V_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_SMSNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_SMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_SMSNull()
            Me(Me.tableTabStatoCaldaia.Alm_SMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistrazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.RegistrazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistrazioneNull()
            Me(Me.tableTabStatoCaldaia.RegistrazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInt_RegistrazioniNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Int_RegistrazioniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInt_RegistrazioniNull()
            Me(Me.tableTabStatoCaldaia.Int_RegistrazioniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.NomeIn0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn0_10VNull()
            Me(Me.tableTabStatoCaldaia.NomeIn0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatura_ProgOrNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Temperatura_ProgOrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatura_ProgOrNull()
            Me(Me.tableTabStatoCaldaia.Temperatura_ProgOrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatura_ClimaticoNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Temperatura_ClimaticoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatura_ClimaticoNull()
            Me(Me.tableTabStatoCaldaia.Temperatura_ClimaticoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatura_EsternaNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Temperatura_EsternaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatura_EsternaNull()
            Me(Me.tableTabStatoCaldaia.Temperatura_EsternaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStadio_ModulazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Stadio_ModulazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStadio_ModulazioneNull()
            Me(Me.tableTabStatoCaldaia.Stadio_ModulazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.P_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_0_10VNull()
            Me(Me.tableTabStatoCaldaia.P_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreTempoAttivazioneR1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.ContatoreTempoAttivazioneR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreTempoAttivazioneR1Null()
            Me(Me.tableTabStatoCaldaia.ContatoreTempoAttivazioneR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreTempoAttivazioneR2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.ContatoreTempoAttivazioneR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreTempoAttivazioneR2Null()
            Me(Me.tableTabStatoCaldaia.ContatoreTempoAttivazioneR2Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
