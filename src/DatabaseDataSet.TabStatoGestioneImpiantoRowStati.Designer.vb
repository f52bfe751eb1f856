Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TabStatoGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_In_0_10V_DGT5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_In_0_10V_DGT5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_In_0_10V_DGT5' nella tabella 'TabStatoGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_In_0_10V_DGT5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_In_4_20mA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_In_4_20mAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_In_4_20mA' nella tabella 'TabStatoGestioneImpianto'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_In_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_Out_P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_Out_P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_Out_P1' nella tabella 'TabStatoGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_Out_P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_Out_P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_Out_P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_Out_P2' nella tabella 'TabStatoGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_Out_P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_Out_PM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_Out_PMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_Out_PM' nella tabella 'TabStatoGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_Out_PMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_Out_V1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_Out_V1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_Out_V1' nella tabella 'TabStatoGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_Out_V1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_Out_V2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_Out_V2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_Out_V2' nella tabella 'TabStatoGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_Out_V2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_Out_0_10V() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_Out_0_10VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_Out_0_10V' nella tabella 'TabStatoGestioneImpianto'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_Out_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_Out_4_20mA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_Out_4_20mAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_Out_4_20mA' nella tabella 'TabStatoGestioneImpianto'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_Out_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperatura_Esterna() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Temperatura_EsternaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperatura_Esterna' nella tabella 'TabStatoGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Temperatura_EsternaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoFunzionamento() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.TipoFunzionamentoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoFunzionamento' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.TipoFunzionamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreTempoAttivazione_P1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_P1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreTempoAttivazione_P1' nella tabella 'TabStatoGest"& _ 
                            "ioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreTempoAttivazione_P2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_P2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreTempoAttivazione_P2' nella tabella 'TabStatoGest"& _ 
                            "ioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreTempoAttivazione_PM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_PMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreTempoAttivazione_PM' nella tabella 'TabStatoGesti"& _ 
                            "oneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_PMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreTempoAttivazione_V1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_V1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreTempoAttivazione_V1' nella tabella 'TabStatoGest"& _ 
                            "ioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_V1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreTempoAttivazione_V2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_V2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreTempoAttivazione_V2' nella tabella 'TabStatoGest"& _ 
                            "ioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.ContatoreTempoAttivazione_V2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetNTC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.OffsetNTCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetNTC' nella tabella 'TabStatoGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.OffsetNTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetPT1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.OffsetPT1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetPT1' nella tabella 'TabStatoGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.OffsetPT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetPT2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.OffsetPT2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetPT2' nella tabella 'TabStatoGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.OffsetPT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetPT3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.OffsetPT3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetPT3' nella tabella 'TabStatoGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.OffsetPT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForzatureAttive() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.ForzatureAttiveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ForzatureAttive' nella tabella 'TabStatoGestioneImpianto'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.ForzatureAttiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetPoint_V1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.SetPoint_V1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SetPoint_V1' nella tabella 'TabStatoGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.SetPoint_V1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetPoint_V2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.SetPoint_V2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SetPoint_V2' nella tabella 'TabStatoGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.SetPoint_V2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetPoint_0_10V() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.SetPoint_0_10VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SetPoint_0_10V' nella tabella 'TabStatoGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.SetPoint_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetPoint_4_20mA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.SetPoint_4_20mAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SetPoint_4_20mA' nella tabella 'TabStatoGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.SetPoint_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Registrazione() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.RegistrazioneColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Registrazione' nella tabella 'TabStatoGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.RegistrazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Int_Registrazione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Int_RegistrazioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Int_Registrazione' nella tabella 'TabStatoGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Int_RegistrazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAtt_V1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.TempAtt_V1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempAtt_V1' nella tabella 'TabStatoGestioneImpianto' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.TempAtt_V1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAtt_V2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.TempAtt_V2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempAtt_V2' nella tabella 'TabStatoGestioneImpianto' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.TempAtt_V2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAtt_0_10V() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.TempAtt_0_10VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempAtt_0_10V' nella tabella 'TabStatoGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.TempAtt_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAtt_4_20mA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.TempAtt_4_20mAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempAtt_4_20mA' nella tabella 'TabStatoGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.TempAtt_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allarmi() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.AllarmiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Allarmi' nella tabella 'TabStatoGestioneImpianto' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.AllarmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_PT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_PT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_PT1' nella tabella 'TabStatoGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_PT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_PT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_PT1' nella tabella 'TabStatoGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_PT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_PT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_PT1' nella tabella 'TabStatoGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_PT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_PT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_PT2' nella tabella 'TabStatoGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_PT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_PT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_PT2' nella tabella 'TabStatoGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_InDgt_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_PT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_PT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_PT2' nella tabella 'TabStatoGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_Ritardo_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_PT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_PT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_PT3' nella tabella 'TabStatoGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Alm_FlagVari_PT3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
