Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TabAnagraficaMasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Xml() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.XmlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Xml' nella tabella 'TabAnagraficaMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.XmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comunicazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.ComunicazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Comunicazione' nella tabella 'TabAnagraficaMaster' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.ComunicazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserName' nella tabella 'TabAnagraficaMaster' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Password' nella tabella 'TabAnagraficaMaster' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChiamataAut_Prog() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.ChiamataAut_ProgColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ChiamataAut_Prog' nella tabella 'TabAnagraficaMaster' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.ChiamataAut_ProgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChiamataAut_ReCall() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.ChiamataAut_ReCallColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ChiamataAut_ReCall' nella tabella 'TabAnagraficaMaster'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.ChiamataAut_ReCallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChiamataAut_Dati() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.ChiamataAut_DatiColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ChiamataAut_Dati' nella tabella 'TabAnagraficaMaster' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.ChiamataAut_DatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChiamataAut_StartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.ChiamataAut_StartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ChiamataAut_StartTime' nella tabella 'TabAnagraficaMaste"& _ 
                            "r' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.ChiamataAut_StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChiamataAut_CallInt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.ChiamataAut_CallIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ChiamataAut_CallInt' nella tabella 'TabAnagraficaMaster' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.ChiamataAut_CallIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChiamataAut_ReCallInt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.ChiamataAut_ReCallIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ChiamataAut_ReCallInt' nella tabella 'TabAnagraficaMaster"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.ChiamataAut_ReCallIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChiamataAut_LastCall() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.ChiamataAut_LastCallColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ChiamataAut_LastCall' nella tabella 'TabAnagraficaMaster'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.ChiamataAut_LastCallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChiamataAut_LastAlarm() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.ChiamataAut_LastAlarmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ChiamataAut_LastAlarm' nella tabella 'TabAnagraficaMaster"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.ChiamataAut_LastAlarmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AbilGPRS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.AbilGPRSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AbilGPRS' nella tabella 'TabAnagraficaMaster' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.AbilGPRSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.APNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'APN' nella tabella 'TabAnagraficaMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.APNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GPRS_UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.GPRS_UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GPRS_UserName' nella tabella 'TabAnagraficaMaster' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.GPRS_UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GPRS_Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.GPRS_PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GPRS_Password' nella tabella 'TabAnagraficaMaster' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.GPRS_PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IP_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.IP_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IP_URL' nella tabella 'TabAnagraficaMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.IP_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumPorta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.NumPortaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumPorta' nella tabella 'TabAnagraficaMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.NumPortaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreInd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.ContatoreIndColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreInd' nella tabella 'TabAnagraficaMaster' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.ContatoreIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreqConn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.FreqConnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FreqConn' nella tabella 'TabAnagraficaMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.FreqConnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.LANColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LAN' nella tabella 'TabAnagraficaMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.LANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMEI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.IMEIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IMEI' nella tabella 'TabAnagraficaMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.IMEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAN_AbilWiFi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.LAN_AbilWiFiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LAN_AbilWiFi' nella tabella 'TabAnagraficaMaster' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.LAN_AbilWiFiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAN_NomeRete() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.LAN_NomeReteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LAN_NomeRete' nella tabella 'TabAnagraficaMaster' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.LAN_NomeReteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAN_Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.LAN_PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LAN_Password' nella tabella 'TabAnagraficaMaster' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.LAN_PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAN_TipoPassword() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.LAN_TipoPasswordColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LAN_TipoPassword' nella tabella 'TabAnagraficaMaster' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.LAN_TipoPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAN_TipoProtezione() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.LAN_TipoProtezioneColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LAN_TipoProtezione' nella tabella 'TabAnagraficaMaster' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.LAN_TipoProtezioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAC_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.MAC_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MAC_Address' nella tabella 'TabAnagraficaMaster' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.MAC_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IP_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.IP_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IP_Address' nella tabella 'TabAnagraficaMaster' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.IP_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubnetMask() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.SubnetMaskColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SubnetMask' nella tabella 'TabAnagraficaMaster' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.SubnetMaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gateway() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.GatewayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Gateway' nella tabella 'TabAnagraficaMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.GatewayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DNS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.DNS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DNS1' nella tabella 'TabAnagraficaMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.DNS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DNS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.DNS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DNS2' nella tabella 'TabAnagraficaMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.DNS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LAN_AbilWiFi2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTabAnagraficaMaster.LAN_AbilWiFi2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LAN_AbilWiFi2' nella tabella 'TabAnagraficaMaster' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAnagraficaMaster.LAN_AbilWiFi2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.TipoMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoMasterNull()
            Me(Me.tableTabAnagraficaMaster.TipoMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabAnagraficaMaster.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaOLDNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.MatricolaOLDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaOLDNull()
            Me(Me.tableTabAnagraficaMaster.MatricolaOLDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFWNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.FWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFWNull()
            Me(Me.tableTabAnagraficaMaster.FWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataOraNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.DataOraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataOraNull()
            Me(Me.tableTabAnagraficaMaster.DataOraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableTabAnagraficaMaster.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableTabAnagraficaMaster.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCittaNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.CittaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCittaNull()
            Me(Me.tableTabAnagraficaMaster.CittaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableTabAnagraficaMaster.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.NazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazioneNull()
            Me(Me.tableTabAnagraficaMaster.NazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableTabAnagraficaMaster.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumTelMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.NumTelMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumTelMasterNull()
            Me(Me.tableTabAnagraficaMaster.NumTelMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
