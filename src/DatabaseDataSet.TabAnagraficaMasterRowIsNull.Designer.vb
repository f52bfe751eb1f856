Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabAnagraficaMasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumTelSMSNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.NumTelSMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumTelSMSNull()
            Me(Me.tableTabAnagraficaMaster.NumTelSMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMS1Null() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.SMS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMS1Null()
            Me(Me.tableTabAnagraficaMaster.SMS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMS2Null() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.SMS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMS2Null()
            Me(Me.tableTabAnagraficaMaster.SMS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMS3Null() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.SMS3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMS3Null()
            Me(Me.tableTabAnagraficaMaster.SMS3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMS4Null() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.SMS4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMS4Null()
            Me(Me.tableTabAnagraficaMaster.SMS4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMS5Null() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.SMS5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMS5Null()
            Me(Me.tableTabAnagraficaMaster.SMS5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbilChiamateNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.AbilChiamateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbilChiamateNull()
            Me(Me.tableTabAnagraficaMaster.AbilChiamateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataInstNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.DataInstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataInstNull()
            Me(Me.tableTabAnagraficaMaster.DataInstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsXmlNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.XmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetXmlNull()
            Me(Me.tableTabAnagraficaMaster.XmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComunicazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.ComunicazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComunicazioneNull()
            Me(Me.tableTabAnagraficaMaster.ComunicazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tableTabAnagraficaMaster.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordNull()
            Me(Me.tableTabAnagraficaMaster.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChiamataAut_ProgNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.ChiamataAut_ProgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChiamataAut_ProgNull()
            Me(Me.tableTabAnagraficaMaster.ChiamataAut_ProgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChiamataAut_ReCallNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.ChiamataAut_ReCallColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChiamataAut_ReCallNull()
            Me(Me.tableTabAnagraficaMaster.ChiamataAut_ReCallColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChiamataAut_DatiNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.ChiamataAut_DatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChiamataAut_DatiNull()
            Me(Me.tableTabAnagraficaMaster.ChiamataAut_DatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChiamataAut_StartTimeNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.ChiamataAut_StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChiamataAut_StartTimeNull()
            Me(Me.tableTabAnagraficaMaster.ChiamataAut_StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChiamataAut_CallIntNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.ChiamataAut_CallIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChiamataAut_CallIntNull()
            Me(Me.tableTabAnagraficaMaster.ChiamataAut_CallIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChiamataAut_ReCallIntNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.ChiamataAut_ReCallIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChiamataAut_ReCallIntNull()
            Me(Me.tableTabAnagraficaMaster.ChiamataAut_ReCallIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChiamataAut_LastCallNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.ChiamataAut_LastCallColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChiamataAut_LastCallNull()
            Me(Me.tableTabAnagraficaMaster.ChiamataAut_LastCallColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChiamataAut_LastAlarmNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.ChiamataAut_LastAlarmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChiamataAut_LastAlarmNull()
            Me(Me.tableTabAnagraficaMaster.ChiamataAut_LastAlarmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbilGPRSNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.AbilGPRSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbilGPRSNull()
            Me(Me.tableTabAnagraficaMaster.AbilGPRSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAPNNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.APNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAPNNull()
            Me(Me.tableTabAnagraficaMaster.APNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGPRS_UserNameNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.GPRS_UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGPRS_UserNameNull()
            Me(Me.tableTabAnagraficaMaster.GPRS_UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGPRS_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.GPRS_PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGPRS_PasswordNull()
            Me(Me.tableTabAnagraficaMaster.GPRS_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIP_URLNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.IP_URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIP_URLNull()
            Me(Me.tableTabAnagraficaMaster.IP_URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumPortaNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.NumPortaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumPortaNull()
            Me(Me.tableTabAnagraficaMaster.NumPortaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreIndNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.ContatoreIndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreIndNull()
            Me(Me.tableTabAnagraficaMaster.ContatoreIndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFreqConnNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.FreqConnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFreqConnNull()
            Me(Me.tableTabAnagraficaMaster.FreqConnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.LANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANNull()
            Me(Me.tableTabAnagraficaMaster.LANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMEINull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.IMEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMEINull()
            Me(Me.tableTabAnagraficaMaster.IMEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLAN_AbilWiFiNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.LAN_AbilWiFiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLAN_AbilWiFiNull()
            Me(Me.tableTabAnagraficaMaster.LAN_AbilWiFiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLAN_NomeReteNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.LAN_NomeReteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLAN_NomeReteNull()
            Me(Me.tableTabAnagraficaMaster.LAN_NomeReteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLAN_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.LAN_PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLAN_PasswordNull()
            Me(Me.tableTabAnagraficaMaster.LAN_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLAN_TipoPasswordNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.LAN_TipoPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLAN_TipoPasswordNull()
            Me(Me.tableTabAnagraficaMaster.LAN_TipoPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLAN_TipoProtezioneNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.LAN_TipoProtezioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLAN_TipoProtezioneNull()
            Me(Me.tableTabAnagraficaMaster.LAN_TipoProtezioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAC_AddressNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.MAC_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAC_AddressNull()
            Me(Me.tableTabAnagraficaMaster.MAC_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIP_AddressNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.IP_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIP_AddressNull()
            Me(Me.tableTabAnagraficaMaster.IP_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubnetMaskNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.SubnetMaskColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubnetMaskNull()
            Me(Me.tableTabAnagraficaMaster.SubnetMaskColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGatewayNull() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.GatewayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGatewayNull()
            Me(Me.tableTabAnagraficaMaster.GatewayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDNS1Null() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.DNS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDNS1Null()
            Me(Me.tableTabAnagraficaMaster.DNS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDNS2Null() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.DNS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDNS2Null()
            Me(Me.tableTabAnagraficaMaster.DNS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLAN_AbilWiFi2Null() As Boolean
            Return Me.IsNull(Me.tableTabAnagraficaMaster.LAN_AbilWiFi2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLAN_AbilWiFi2Null()
            Me(Me.tableTabAnagraficaMaster.LAN_AbilWiFi2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabChiamateRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabChiamate As TabChiamateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabChiamate = CType(Me.Table,TabChiamateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                If Me.IsIDMasterNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabChiamate.IDMasterColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabChiamate.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataOra() As Date
            Get
                Return CType(Me(Me.tableTabChiamate.DataOraColumn),Date)
            End Get
            Set
                Me(Me.tableTabChiamate.DataOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabChiamate.TipoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'TabChiamate' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabChiamate.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Durata() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabChiamate.DurataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Durata' nella tabella 'TabChiamate' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabChiamate.DurataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabChiamate.DescrizioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'TabChiamate' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabChiamate.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Slave() As String
            Get
                If Me.IsSlaveNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabChiamate.SlaveColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabChiamate.SlaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extra() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabChiamate.ExtraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Extra' nella tabella 'TabChiamate' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabChiamate.ExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabChiamate.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabChiamate.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableTabChiamate.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableTabChiamate.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDurataNull() As Boolean
            Return Me.IsNull(Me.tableTabChiamate.DurataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDurataNull()
            Me(Me.tableTabChiamate.DurataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableTabChiamate.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableTabChiamate.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSlaveNull() As Boolean
            Return Me.IsNull(Me.tableTabChiamate.SlaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSlaveNull()
            Me(Me.tableTabChiamate.SlaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtraNull() As Boolean
            Return Me.IsNull(Me.tableTabChiamate.ExtraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtraNull()
            Me(Me.tableTabChiamate.ExtraColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabGestioneImpianto As TabGestioneImpiantoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabGestioneImpianto = CType(Me.Table,TabGestioneImpiantoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                If Me.IsIDMasterNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableTabGestioneImpianto.IDMasterColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave1() As Short
            Get
                Return CType(Me(Me.tableTabGestioneImpianto.IndSlave1Column),Short)
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.IndSlave1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave2() As Short
            Get
                Return CType(Me(Me.tableTabGestioneImpianto.IndSlave2Column),Short)
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.IndSlave2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.MatricolaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola' nella tabella 'TabGestioneImpianto' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Locazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.LocazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Locazione' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.LocazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RevFW() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.RevFWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RevFW' nella tabella 'TabGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.RevFWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreConfig() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.ContatoreConfigColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreConfig' nella tabella 'TabGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.ContatoreConfigColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
