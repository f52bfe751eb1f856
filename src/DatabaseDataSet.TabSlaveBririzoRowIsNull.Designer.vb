Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabSlaveBririzoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ1_TempComfort_Est() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ1_TempComfort_EstColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ1_TempComfort_Est' nella tabella 'TabSlaveBririzo' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ1_TempComfort_EstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ1_TempRidotto_Inv() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ1_TempRidotto_InvColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ1_TempRidotto_Inv' nella tabella 'TabSlaveBririzo' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ1_TempRidotto_InvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ1_TempRidotto_Est() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ1_TempRidotto_EstColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ1_TempRidotto_Est' nella tabella 'TabSlaveBririzo' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ1_TempRidotto_EstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ1_OffsetSonda() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ1_OffsetSondaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ1_OffsetSonda' nella tabella 'TabSlaveBririzo' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ1_OffsetSondaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ2_TempManuale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ2_TempManualeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ2_TempManuale' nella tabella 'TabSlaveBririzo' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ2_TempManualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ2_TempComfort_Inv() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ2_TempComfort_InvColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ2_TempComfort_Inv' nella tabella 'TabSlaveBririzo' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ2_TempComfort_InvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ2_TempComfort_Est() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ2_TempComfort_EstColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ2_TempComfort_Est' nella tabella 'TabSlaveBririzo' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ2_TempComfort_EstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ2_TempRidotto_Inv() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ2_TempRidotto_InvColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ2_TempRidotto_Inv' nella tabella 'TabSlaveBririzo' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ2_TempRidotto_InvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ2_TempRidotto_Est() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ2_TempRidotto_EstColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ2_TempRidotto_Est' nella tabella 'TabSlaveBririzo' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ2_TempRidotto_EstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ2_OffsetSonda() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ2_OffsetSondaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ2_OffsetSonda' nella tabella 'TabSlaveBririzo' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ2_OffsetSondaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ1_Impostazioni() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ1_ImpostazioniColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ1_Impostazioni' nella tabella 'TabSlaveBririzo' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ1_ImpostazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ2_Impostazioni() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ2_ImpostazioniColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ2_Impostazioni' nella tabella 'TabSlaveBririzo' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ2_ImpostazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_AbilGen() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.K_AbilGenColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'K_AbilGen' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.K_AbilGenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TollerAllTraf() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.TollerAllTrafColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TollerAllTraf' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.TollerAllTrafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpzEmbedded() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.OpzEmbeddedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzEmbedded' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.OpzEmbeddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabSlaveBririzo.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabSlaveBririzo.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableTabSlaveBririzo.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFWSlaveNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.FWSlaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFWSlaveNull()
            Me(Me.tableTabSlaveBririzo.FWSlaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFWKronosNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.FWKronosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFWKronosNull()
            Me(Me.tableTabSlaveBririzo.FWKronosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataInstContNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.DataInstContColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataInstContNull()
            Me(Me.tableTabSlaveBririzo.DataInstContColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSerieContNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.NumSerieContColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSerieContNull()
            Me(Me.tableTabSlaveBririzo.NumSerieContColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.LocazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocazioneNull()
            Me(Me.tableTabSlaveBririzo.LocazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpostazKronosNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.ImpostazKronosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpostazKronosNull()
            Me(Me.tableTabSlaveBririzo.ImpostazKronosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMSNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.SMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMSNull()
            Me(Me.tableTabSlaveBririzo.SMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInquilinoNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.InquilinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInquilinoNull()
            Me(Me.tableTabSlaveBririzo.InquilinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableTabSlaveBririzo.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinguaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.LinguaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinguaNull()
            Me(Me.tableTabSlaveBririzo.LinguaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagNull()
            Me(Me.tableTabSlaveBririzo.FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreConfigNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.ContatoreConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreConfigNull()
            Me(Me.tableTabSlaveBririzo.ContatoreConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoClimaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.TipoClimaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoClimaNull()
            Me(Me.tableTabSlaveBririzo.TipoClimaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpostazioniClimaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.ImpostazioniClimaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpostazioniClimaNull()
            Me(Me.tableTabSlaveBririzo.ImpostazioniClimaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTminRiscNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.TminRiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTminRiscNull()
            Me(Me.tableTabSlaveBririzo.TminRiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmaxRiscNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.TmaxRiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmaxRiscNull()
            Me(Me.tableTabSlaveBririzo.TmaxRiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetMandRiscNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.SetMandRiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetMandRiscNull()
            Me(Me.tableTabSlaveBririzo.SetMandRiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTminRaffrNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.TminRaffrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTminRaffrNull()
            Me(Me.tableTabSlaveBririzo.TminRaffrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmaxRaffrNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.TmaxRaffrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmaxRaffrNull()
            Me(Me.tableTabSlaveBririzo.TmaxRaffrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetMandRaffrNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.SetMandRaffrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetMandRaffrNull()
            Me(Me.tableTabSlaveBririzo.SetMandRaffrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetSanitarioNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.SetSanitarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetSanitarioNull()
            Me(Me.tableTabSlaveBririzo.SetSanitarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurvaClimaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.CurvaClimaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurvaClimaNull()
            Me(Me.tableTabSlaveBririzo.CurvaClimaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSerieCont2Null() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.NumSerieCont2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSerieCont2Null()
            Me(Me.tableTabSlaveBririzo.NumSerieCont2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndSlave2Null() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.IndSlave2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndSlave2Null()
            Me(Me.tableTabSlaveBririzo.IndSlave2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreImpulsi1Null() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.ContatoreImpulsi1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreImpulsi1Null()
            Me(Me.tableTabSlaveBririzo.ContatoreImpulsi1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreImpulsi2Null() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.ContatoreImpulsi2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreImpulsi2Null()
            Me(Me.tableTabSlaveBririzo.ContatoreImpulsi2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreImpulsi3Null() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.ContatoreImpulsi3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreImpulsi3Null()
            Me(Me.tableTabSlaveBririzo.ContatoreImpulsi3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSogliaUmiditaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.SogliaUmiditaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSogliaUmiditaNull()
            Me(Me.tableTabSlaveBririzo.SogliaUmiditaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetUmiditaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.OffsetUmiditaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetUmiditaNull()
            Me(Me.tableTabSlaveBririzo.OffsetUmiditaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricola_eKronosNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.Matricola_eKronosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricola_eKronosNull()
            Me(Me.tableTabSlaveBririzo.Matricola_eKronosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpzioniSchemaImpiantoNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.OpzioniSchemaImpiantoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpzioniSchemaImpiantoNull()
            Me(Me.tableTabSlaveBririzo.OpzioniSchemaImpiantoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_TempAntigeloNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.K_TempAntigeloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_TempAntigeloNull()
            Me(Me.tableTabSlaveBririzo.K_TempAntigeloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_LimiteComfort_InvNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.K_LimiteComfort_InvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_LimiteComfort_InvNull()
            Me(Me.tableTabSlaveBririzo.K_LimiteComfort_InvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_LimiteComfort_EstNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.K_LimiteComfort_EstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_LimiteComfort_EstNull()
            Me(Me.tableTabSlaveBririzo.K_LimiteComfort_EstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_LimiteRidotto_InvNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.K_LimiteRidotto_InvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_LimiteRidotto_InvNull()
            Me(Me.tableTabSlaveBririzo.K_LimiteRidotto_InvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_LimiteRidotto_EstNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.K_LimiteRidotto_EstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_LimiteRidotto_EstNull()
            Me(Me.tableTabSlaveBririzo.K_LimiteRidotto_EstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_LimiteManuale_InvNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.K_LimiteManuale_InvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_LimiteManuale_InvNull()
            Me(Me.tableTabSlaveBririzo.K_LimiteManuale_InvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_LimiteManuale_EstNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.K_LimiteManuale_EstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_LimiteManuale_EstNull()
            Me(Me.tableTabSlaveBririzo.K_LimiteManuale_EstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_LimiteAntigeloNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.K_LimiteAntigeloColumn)
        End Function
        
    End Class
    
End Class
