Partial Public Class DataSetDrarador
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabMasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PotereCalorifico() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.PotereCalorificoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PotereCalorifico' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.PotereCalorificoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rendimento() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.RendimentoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rendimento' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.RendimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabMaster.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFWNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.FWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFWNull()
            Me(Me.tableTabMaster.FWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            Me(Me.tableTabMaster.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOraNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.OraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOraNull()
            Me(Me.tableTabMaster.OraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableTabMaster.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableTabMaster.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCittaNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.CittaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCittaNull()
            Me(Me.tableTabMaster.CittaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableTabMaster.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazioneNull()
            Me(Me.tableTabMaster.NazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSondaExtNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.SondaExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSondaExtNull()
            Me(Me.tableTabMaster.SondaExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusRadioNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.BusRadioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusRadioNull()
            Me(Me.tableTabMaster.BusRadioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIONull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.IOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIONull()
            Me(Me.tableTabMaster.IOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumTelPCNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NumTelPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumTelPCNull()
            Me(Me.tableTabMaster.NumTelPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumTelMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NumTelMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumTelMasterNull()
            Me(Me.tableTabMaster.NumTelMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumTelSMSNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NumTelSMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumTelSMSNull()
            Me(Me.tableTabMaster.NumTelSMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbilChiamateNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.AbilChiamateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbilChiamateNull()
            Me(Me.tableTabMaster.AbilChiamateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableTabMaster.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumLitri1Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NumLitri1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumLitri1Null()
            Me(Me.tableTabMaster.NumLitri1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumLitri2Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NumLitri2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumLitri2Null()
            Me(Me.tableTabMaster.NumLitri2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumLitri3Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NumLitri3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumLitri3Null()
            Me(Me.tableTabMaster.NumLitri3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumLitri4Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NumLitri4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumLitri4Null()
            Me(Me.tableTabMaster.NumLitri4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn1Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NomeIn1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn1Null()
            Me(Me.tableTabMaster.NomeIn1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn2Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NomeIn2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn2Null()
            Me(Me.tableTabMaster.NomeIn2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn3Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NomeIn3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn3Null()
            Me(Me.tableTabMaster.NomeIn3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn4Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.NomeIn4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn4Null()
            Me(Me.tableTabMaster.NomeIn4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabMaster.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.StatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoNull()
            Me(Me.tableTabMaster.StatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaOLDNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.MatricolaOLDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaOLDNull()
            Me(Me.tableTabMaster.MatricolaOLDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMS1Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.SMS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMS1Null()
            Me(Me.tableTabMaster.SMS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMS2Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.SMS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMS2Null()
            Me(Me.tableTabMaster.SMS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMS3Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.SMS3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMS3Null()
            Me(Me.tableTabMaster.SMS3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMS4Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.SMS4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMS4Null()
            Me(Me.tableTabMaster.SMS4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMS5Null() As Boolean
            Return Me.IsNull(Me.tableTabMaster.SMS5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMS5Null()
            Me(Me.tableTabMaster.SMS5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.ContatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreNull()
            Me(Me.tableTabMaster.ContatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPotereCalorificoNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.PotereCalorificoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPotereCalorificoNull()
            Me(Me.tableTabMaster.PotereCalorificoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRendimentoNull() As Boolean
            Return Me.IsNull(Me.tableTabMaster.RendimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRendimentoNull()
            Me(Me.tableTabMaster.RendimentoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabSlaveRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabSlave As TabSlaveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabSlave = CType(Me.Table,TabSlaveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero() As Short
            Get
                Return CType(Me(Me.tableTabSlave.NumeroColumn),Short)
            End Get
            Set
                Me(Me.tableTabSlave.NumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.MatricolaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.TipoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FWslave() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.FWslaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FWslave' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.FWslaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FWcronobus() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.FWcronobusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FWcronobus' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.FWcronobusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataInstCont() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.DataInstContColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInstCont' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.DataInstContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumSerieCont() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.NumSerieContColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumSerieCont' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.NumSerieContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Locazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.LocazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Locazione' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.LocazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpostazCronobus() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.ImpostazCronobusColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpostazCronobus' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.ImpostazCronobusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.SMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SMS' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.SMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeInquilino() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.NomeInquilinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeInquilino' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.NomeInquilinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumLitriAcqua() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.NumLitriAcquaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumLitriAcqua' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.NumLitriAcquaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpostazioniClima() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.ImpostazioniClimaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpostazioniClima' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.ImpostazioniClimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmin() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.TminColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tmin' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.TminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmax() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.TmaxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tmax' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.TmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetMandRisc() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.SetMandRiscColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SetMandRisc' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.SetMandRiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetSanitario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.SetSanitarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SetSanitario' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.SetSanitarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoClima() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.TipoClimaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoClima' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.TipoClimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lingua() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.LinguaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Lingua' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.LinguaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
