Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabStatoGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valore_4mA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Valore_4mAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore_4mA' nella tabella 'TabStatoGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Valore_4mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valore_20mA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Valore_20mAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore_20mA' nella tabella 'TabStatoGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Valore_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT1_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT1_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT1_min' nella tabella 'TabStatoGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT1_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT1_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT1_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT1_max' nella tabella 'TabStatoGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT1_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT2_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT2_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT2_min' nella tabella 'TabStatoGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT2_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT2_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT2_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT2_max' nella tabella 'TabStatoGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT2_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT3_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT3_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT3_min' nella tabella 'TabStatoGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT3_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT3_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT3_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT3_max' nella tabella 'TabStatoGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_PT3_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_NTC_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_NTC_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_NTC_min' nella tabella 'TabStatoGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_NTC_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_NTC_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_NTC_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_NTC_max' nella tabella 'TabStatoGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_NTC_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_0_10V_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_0_10V_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_0_10V_min' nella tabella 'TabStatoGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_0_10V_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_0_10V_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_0_10V_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_0_10V_max' nella tabella 'TabStatoGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_0_10V_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_4_20mA_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_4_20mA_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_4_20mA_min' nella tabella 'TabStatoGestioneImpi"& _ 
                            "anto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_4_20mA_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_4_20mA_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_4_20mA_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_4_20mA_max' nella tabella 'TabStatoGestioneImpi"& _ 
                            "anto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Soglia_Alm_4_20mA_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AbilitazSMS_Alm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.AbilitazSMS_AlmColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AbilitazSMS_Alm' nella tabella 'TabStatoGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.AbilitazSMS_AlmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneInPT1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneInPT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneInPT1' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneInPT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneInPT2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneInPT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneInPT2' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneInPT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneInPT3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneInPT3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneInPT3' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneInPT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneInNTC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneInNTCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneInNTC' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneInNTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneIn0_10V() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneIn0_10VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneIn0_10V' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneIn0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneIn4_20mA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneIn4_20mAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneIn4_20mA' nella tabella 'TabStatoGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneIn4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UM_PT1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.UM_PT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM_PT1' nella tabella 'TabStatoGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.UM_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UM_PT2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.UM_PT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM_PT2' nella tabella 'TabStatoGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.UM_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UM_PT3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.UM_PT3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM_PT3' nella tabella 'TabStatoGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.UM_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UM_NTC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.UM_NTCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM_NTC' nella tabella 'TabStatoGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.UM_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UM_0_10V() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.UM_0_10VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM_0_10V' nella tabella 'TabStatoGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.UM_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UM_4_20mA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.UM_4_20mAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM_4_20mA' nella tabella 'TabStatoGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.UM_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneOutP1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneOutP1' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneOutP2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneOutP2' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneOutPM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutPMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneOutPM' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneOutV1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutV1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneOutV1' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneOutV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneOutV2' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneOutV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneOut0_10V() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneOut0_10VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneOut0_10V' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneOut0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneOut4_20mA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.DescrizioneOut4_20mAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneOut4_20mA' nella tabella 'TabStatoGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DescrizioneOut4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_In_PT1_DGT1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_In_PT1_DGT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_In_PT1_DGT1' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_In_PT1_DGT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_In_PT2_DGT2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_In_PT2_DGT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_In_PT2_DGT2' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_In_PT2_DGT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_In_PT3_DGT3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_In_PT3_DGT3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_In_PT3_DGT3' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_In_PT3_DGT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_In_NTC_DGT4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Stato_In_NTC_DGT4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_In_NTC_DGT4' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Stato_In_NTC_DGT4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
