Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabCaldaiaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_InDgt_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_0_10V' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_InDgt_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_Ritardo_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_0_10V' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_Ritardo_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Temp_SondaFumi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Soglia_Temp_SondaFumiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Temp_SondaFumi' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Soglia_Temp_SondaFumiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TemperaturaPompaAnticondensa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaPompaAnticondensaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaPompaAnticondensa' nella tabella 'TabCaldaia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaPompaAnticondensaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contatore_PesoImpulso() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Contatore_PesoImpulsoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contatore_PesoImpulso' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Contatore_PesoImpulsoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contatore_SogliaAllarme() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Contatore_SogliaAllarmeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contatore_SogliaAllarme' nella tabella 'TabCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Contatore_SogliaAllarmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contatore_TempoReset() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Contatore_TempoResetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contatore_TempoReset' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Contatore_TempoResetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreReintegro() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ContatoreReintegroColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreReintegro' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ContatoreReintegroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SondaFumi() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.SondaFumiColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SondaFumi' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.SondaFumiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VminStart_0_10V() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.VminStart_0_10VColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VminStart_0_10V' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.VminStart_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TemperaturaSetpoint0V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaSetpoint0VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaSetpoint0V' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaSetpoint0VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TemperaturaSetpoint10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaSetpoint10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaSetpoint10V' nella tabella 'TabCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaSetpoint10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroBoilerStandby() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.NumeroBoilerStandbyColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroBoilerStandby' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.NumeroBoilerStandbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EsclusoCascata() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.EsclusoCascataColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EsclusoCascata' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.EsclusoCascataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabCaldaia.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabCaldaia.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreConfigNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ContatoreConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreConfigNull()
            Me(Me.tableTabCaldaia.ContatoreConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRevFWNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.RevFWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRevFWNull()
            Me(Me.tableTabCaldaia.RevFWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.LocazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocazioneNull()
            Me(Me.tableTabCaldaia.LocazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinguaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.LinguaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinguaNull()
            Me(Me.tableTabCaldaia.LinguaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModCaldaiaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ModCaldaiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModCaldaiaNull()
            Me(Me.tableTabCaldaia.ModCaldaiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSondaExtNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.SondaExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSondaExtNull()
            Me(Me.tableTabCaldaia.SondaExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaricoBaseNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.CaricoBaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaricoBaseNull()
            Me(Me.tableTabCaldaia.CaricoBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRitardoCaldSuccNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.RitardoCaldSuccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRitardoCaldSuccNull()
            Me(Me.tableTabCaldaia.RitardoCaldSuccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDifferenzCaldCollNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.DifferenzCaldCollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDifferenzCaldCollNull()
            Me(Me.tableTabCaldaia.DifferenzCaldCollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempoInvCascataNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TempoInvCascataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempoInvCascataNull()
            Me(Me.tableTabCaldaia.TempoInvCascataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoBruciatoreNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TipoBruciatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoBruciatoreNull()
            Me(Me.tableTabCaldaia.TipoBruciatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempoMinONNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TempoMinONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempoMinONNull()
            Me(Me.tableTabCaldaia.TempoMinONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCampoModulazSupNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.CampoModulazSupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCampoModulazSupNull()
            Me(Me.tableTabCaldaia.CampoModulazSupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCampoModulazInfNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.CampoModulazInfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCampoModulazInfNull()
            Me(Me.tableTabCaldaia.CampoModulazInfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsteresiModulazSupNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.IsteresiModulazSupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsteresiModulazSupNull()
            Me(Me.tableTabCaldaia.IsteresiModulazSupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsteresiModulazInfNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.IsteresiModulazInfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsteresiModulazInfNull()
            Me(Me.tableTabCaldaia.IsteresiModulazInfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempoStabilizzazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TempoStabilizzazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempoStabilizzazioneNull()
            Me(Me.tableTabCaldaia.TempoStabilizzazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeriodoCampionamentoNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.PeriodoCampionamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeriodoCampionamentoNull()
            Me(Me.tableTabCaldaia.PeriodoCampionamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPidPropNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.PidPropColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPidPropNull()
            Me(Me.tableTabCaldaia.PidPropColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPidIntNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.PidIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPidIntNull()
            Me(Me.tableTabCaldaia.PidIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPidDerNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.PidDerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPidDerNull()
            Me(Me.tableTabCaldaia.PidDerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorsaMinMaxNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.CorsaMinMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorsaMinMaxNull()
            Me(Me.tableTabCaldaia.CorsaMinMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpulsoMinModulazNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ImpulsoMinModulazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpulsoMinModulazNull()
            Me(Me.tableTabCaldaia.ImpulsoMinModulazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDifferenzialeAccensioneNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.DifferenzialeAccensioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDifferenzialeAccensioneNull()
            Me(Me.tableTabCaldaia.DifferenzialeAccensioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuntoFisso1Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.PuntoFisso1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuntoFisso1Null()
            Me(Me.tableTabCaldaia.PuntoFisso1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaPuntoFisso1Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaPuntoFisso1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaPuntoFisso1Null()
            Me(Me.tableTabCaldaia.TemperaturaPuntoFisso1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgOrarioPuntoFisso1Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ProgOrarioPuntoFisso1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgOrarioPuntoFisso1Null()
            Me(Me.tableTabCaldaia.ProgOrarioPuntoFisso1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuntoFisso2Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.PuntoFisso2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuntoFisso2Null()
            Me(Me.tableTabCaldaia.PuntoFisso2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaPuntoFisso2Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaPuntoFisso2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaPuntoFisso2Null()
            Me(Me.tableTabCaldaia.TemperaturaPuntoFisso2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgOrarioPuntoFisso2Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ProgOrarioPuntoFisso2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgOrarioPuntoFisso2Null()
            Me(Me.tableTabCaldaia.ProgOrarioPuntoFisso2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFunzProgrammaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.FunzProgrammaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFunzProgrammaNull()
            Me(Me.tableTabCaldaia.FunzProgrammaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFunzProgTempComfortNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.FunzProgTempComfortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFunzProgTempComfortNull()
            Me(Me.tableTabCaldaia.FunzProgTempComfortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFunzProgTempRidottaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.FunzProgTempRidottaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFunzProgTempRidottaNull()
            Me(Me.tableTabCaldaia.FunzProgTempRidottaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFunzClimaticoNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.FunzClimaticoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFunzClimaticoNull()
            Me(Me.tableTabCaldaia.FunzClimaticoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurvaClimaticaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.CurvaClimaticaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurvaClimaticaNull()
            Me(Me.tableTabCaldaia.CurvaClimaticaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgOrarioClimaticoNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ProgOrarioClimaticoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgOrarioClimaticoNull()
            Me(Me.tableTabCaldaia.ProgOrarioClimaticoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFunz0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Funz0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFunz0_10VNull()
            Me(Me.tableTabCaldaia.Funz0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperatura10VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Temperatura10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperatura10VNull()
            Me(Me.tableTabCaldaia.Temperatura10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgOrario0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ProgOrario0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgOrario0_10VNull()
            Me(Me.tableTabCaldaia.ProgOrario0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsenso0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Consenso0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsenso0_10VNull()
            Me(Me.tableTabCaldaia.Consenso0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeInput0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.NomeInput0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeInput0_10VNull()
            Me(Me.tableTabCaldaia.NomeInput0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitaMisuraNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.UnitaMisuraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitaMisuraNull()
            Me(Me.tableTabCaldaia.UnitaMisuraColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
