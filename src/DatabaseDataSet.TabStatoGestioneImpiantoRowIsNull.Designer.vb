Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabStatoGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_PT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_PT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_PT3' nella tabella 'TabStatoGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_PT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_PT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_PT3' nella tabella 'TabStatoGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_NTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_NTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_NTC' nella tabella 'TabStatoGestioneImpianto'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_NTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_NTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_NTC' nella tabella 'TabStatoGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_NTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_NTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_NTC' nella tabella 'TabStatoGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_0_10V' nella tabella 'TabStatoGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_0_10V' nella tabella 'TabStatoGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_0_10V' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_4_20mA() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_4_20mAColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_4_20mA' nella tabella 'TabStatoGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_4_20mA() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_4_20mAColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_4_20mA' nella tabella 'TabStatoGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_4_20mA() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_4_20mAColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_4_20mA' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoLettura() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.TipoLetturaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoLettura' nella tabella 'TabStatoGestioneImpianto' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.TipoLetturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProgrammaOrario() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.ProgrammaOrarioColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProgrammaOrario' nella tabella 'TabStatoGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.ProgrammaOrarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpostazProgOraria() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.ImpostazProgOrariaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpostazProgOraria' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.ImpostazProgOrariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabStatoGestioneImpianto.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabStatoGestioneImpianto.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.LocazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocazioneNull()
            Me(Me.tableTabStatoGestioneImpianto.LocazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRevFWNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.RevFWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRevFWNull()
            Me(Me.tableTabStatoGestioneImpianto.RevFWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreConfigNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.ContatoreConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreConfigNull()
            Me(Me.tableTabStatoGestioneImpianto.ContatoreConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinguaNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.LinguaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinguaNull()
            Me(Me.tableTabStatoGestioneImpianto.LinguaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSondaExtNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.SondaExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSondaExtNull()
            Me(Me.tableTabStatoGestioneImpianto.SondaExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpostazioneIngressiNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.ImpostazioneIngressiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpostazioneIngressiNull()
            Me(Me.tableTabStatoGestioneImpianto.ImpostazioneIngressiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValore_0VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Valore_0VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValore_0VNull()
            Me(Me.tableTabStatoGestioneImpianto.Valore_0VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValore_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Valore_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValore_10VNull()
            Me(Me.tableTabStatoGestioneImpianto.Valore_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValore_4mANull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Valore_4mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValore_4mANull()
            Me(Me.tableTabStatoGestioneImpianto.Valore_4mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValore_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Valore_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValore_20mANull()
            Me(Me.tableTabStatoGestioneImpianto.Valore_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT1_minNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT1_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT1_minNull()
            Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT1_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT1_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT1_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT1_maxNull()
            Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT1_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT2_minNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT2_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT2_minNull()
            Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT2_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT2_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT2_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT2_maxNull()
            Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT2_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT3_minNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT3_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT3_minNull()
            Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT3_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT3_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT3_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT3_maxNull()
            Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT3_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_NTC_minNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Soglia_Alm_NTC_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_NTC_minNull()
            Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_NTC_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_NTC_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Soglia_Alm_NTC_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_NTC_maxNull()
            Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_NTC_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_0_10V_minNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Soglia_Alm_0_10V_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_0_10V_minNull()
            Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_0_10V_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_0_10V_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Soglia_Alm_0_10V_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_0_10V_maxNull()
            Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_0_10V_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_4_20mA_minNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Soglia_Alm_4_20mA_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_4_20mA_minNull()
            Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_4_20mA_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_4_20mA_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.Soglia_Alm_4_20mA_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_4_20mA_maxNull()
            Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_4_20mA_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbilitazSMS_AlmNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.AbilitazSMS_AlmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbilitazSMS_AlmNull()
            Me(Me.tableTabStatoGestioneImpianto.AbilitazSMS_AlmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneInPT1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneInPT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneInPT1Null()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneInPT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneInPT2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneInPT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneInPT2Null()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneInPT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneInPT3Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneInPT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneInPT3Null()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneInPT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneInNTCNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneInNTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneInNTCNull()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneInNTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneIn0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneIn0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneIn0_10VNull()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneIn0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneIn4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneIn4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneIn4_20mANull()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneIn4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUM_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.UM_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUM_PT1Null()
            Me(Me.tableTabStatoGestioneImpianto.UM_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUM_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.UM_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUM_PT2Null()
            Me(Me.tableTabStatoGestioneImpianto.UM_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUM_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.UM_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUM_PT3Null()
            Me(Me.tableTabStatoGestioneImpianto.UM_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUM_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.UM_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUM_NTCNull()
            Me(Me.tableTabStatoGestioneImpianto.UM_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUM_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.UM_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUM_0_10VNull()
            Me(Me.tableTabStatoGestioneImpianto.UM_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUM_4_20mANull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.UM_4_20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUM_4_20mANull()
            Me(Me.tableTabStatoGestioneImpianto.UM_4_20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneOutP1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneOutP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneOutP1Null()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneOutP2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.DescrizioneOutP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneOutP2Null()
            Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutP2Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
