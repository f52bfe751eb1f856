Option Strict Off
Option Explicit On

Partial Public Class DataSetDrarador
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabConsumiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempRitorno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.TempRitornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempRitorno' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.TempRitornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Portata() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.PortataColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Portata' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.PortataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempoPompa() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.TempoPompaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoPompa' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.TempoPompaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempoPompaP() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.TempoPompaPColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoPompaP' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.TempoPompaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempImpostata() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.TempImpostataColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempImpostata' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.TempImpostataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempEffettiva() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.TempEffettivaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempEffettiva' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.TempEffettivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ciclo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.CicloColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ciclo' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.CicloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetRisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.SetRiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SetRisc' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.SetRiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AperturaMisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.AperturaMiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AperturaMisc' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.AperturaMiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumSerieContatore2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.NumSerieContatore2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumSerieContatore2' nella tabella 'TabConsumi' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.NumSerieContatore2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoTA() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.StatoTAColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoTA' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.StatoTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Posizione() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.PosizioneColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Posizione' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.PosizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempEst() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.TempEstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempEst' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.TempEstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortTot() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.PortTotColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PortTot' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.PortTotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PotIst() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.PotIstColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PotIst' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.PotIstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAmbEff() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.TempAmbEffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempAmbEff' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.TempAmbEffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MatrSl() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.MatrSlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MatrSl' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.MatrSlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodSMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.CodSMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodSMS' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.CodSMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroSlaveNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.NumeroSlaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroSlaveNull()
            Me(Me.tableTabConsumi.NumeroSlaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            Me(Me.tableTabConsumi.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOraNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.OraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOraNull()
            Me(Me.tableTabConsumi.OraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnRiscNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.EnRiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnRiscNull()
            Me(Me.tableTabConsumi.EnRiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnRaffrNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.EnRaffrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnRaffrNull()
            Me(Me.tableTabConsumi.EnRaffrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcquaCaldaNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.AcquaCaldaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcquaCaldaNull()
            Me(Me.tableTabConsumi.AcquaCaldaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcquaFreddaNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.AcquaFreddaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcquaFreddaNull()
            Me(Me.tableTabConsumi.AcquaFreddaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcquaTrattataNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.AcquaTrattataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcquaTrattataNull()
            Me(Me.tableTabConsumi.AcquaTrattataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeInquilinoNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.NomeInquilinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeInquilinoNull()
            Me(Me.tableTabConsumi.NomeInquilinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllarmiNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.AllarmiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllarmiNull()
            Me(Me.tableTabConsumi.AllarmiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.LocazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocazioneNull()
            Me(Me.tableTabConsumi.LocazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSerieContatoreNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.NumSerieContatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSerieContatoreNull()
            Me(Me.tableTabConsumi.NumSerieContatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempoValvolaNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.TempoValvolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempoValvolaNull()
            Me(Me.tableTabConsumi.TempoValvolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempoValvolaPNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.TempoValvolaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempoValvolaPNull()
            Me(Me.tableTabConsumi.TempoValvolaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnRiscPNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.EnRiscPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnRiscPNull()
            Me(Me.tableTabConsumi.EnRiscPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnRaffrPNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.EnRaffrPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnRaffrPNull()
            Me(Me.tableTabConsumi.EnRaffrPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcquaCaldaPNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.AcquaCaldaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcquaCaldaPNull()
            Me(Me.tableTabConsumi.AcquaCaldaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcquaFreddaPNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.AcquaFreddaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcquaFreddaPNull()
            Me(Me.tableTabConsumi.AcquaFreddaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcquaTrattataPNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.AcquaTrattataPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcquaTrattataPNull()
            Me(Me.tableTabConsumi.AcquaTrattataPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatturazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.FatturazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatturazioneNull()
            Me(Me.tableTabConsumi.FatturazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn1Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.In1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn1Null()
            Me(Me.tableTabConsumi.In1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn2Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.In2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn2Null()
            Me(Me.tableTabConsumi.In2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn3Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.In3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn3Null()
            Me(Me.tableTabConsumi.In3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn4Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.In4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn4Null()
            Me(Me.tableTabConsumi.In4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn1PNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.In1PColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn1PNull()
            Me(Me.tableTabConsumi.In1PColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn2PNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.In2PColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn2PNull()
            Me(Me.tableTabConsumi.In2PColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn3PNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.In3PColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn3PNull()
            Me(Me.tableTabConsumi.In3PColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn4PNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.In4PColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn4PNull()
            Me(Me.tableTabConsumi.In4PColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeI1Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.NomeI1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeI1Null()
            Me(Me.tableTabConsumi.NomeI1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeI2Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.NomeI2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeI2Null()
            Me(Me.tableTabConsumi.NomeI2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeI3Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.NomeI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeI3Null()
            Me(Me.tableTabConsumi.NomeI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeI4Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.NomeI4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeI4Null()
            Me(Me.tableTabConsumi.NomeI4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempMandataNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.TempMandataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempMandataNull()
            Me(Me.tableTabConsumi.TempMandataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempRitornoNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.TempRitornoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempRitornoNull()
            Me(Me.tableTabConsumi.TempRitornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortataNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.PortataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortataNull()
            Me(Me.tableTabConsumi.PortataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempoPompaNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.TempoPompaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempoPompaNull()
            Me(Me.tableTabConsumi.TempoPompaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempoPompaPNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.TempoPompaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempoPompaPNull()
            Me(Me.tableTabConsumi.TempoPompaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabConsumi.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempImpostataNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.TempImpostataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempImpostataNull()
            Me(Me.tableTabConsumi.TempImpostataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempEffettivaNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.TempEffettivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempEffettivaNull()
            Me(Me.tableTabConsumi.TempEffettivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCicloNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.CicloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCicloNull()
            Me(Me.tableTabConsumi.CicloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetRiscNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.SetRiscColumn)
        End Function
        
    End Class
    
End Class
