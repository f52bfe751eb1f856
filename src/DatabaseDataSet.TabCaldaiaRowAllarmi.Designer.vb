Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabCaldaiaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoeffAggiustamentoCollettore() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.CoeffAggiustamentoCollettoreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffAggiustamentoCollettore' nella tabella 'TabCaldaia'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.CoeffAggiustamentoCollettoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InizAggiustamentoCollettore() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.InizAggiustamentoCollettoreColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'InizAggiustamentoCollettore' nella tabella 'TabCaldaia' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.InizAggiustamentoCollettoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetNTC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.OffsetNTCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetNTC' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.OffsetNTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetPT1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.OffsetPT1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetPT1' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.OffsetPT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetPT2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.OffsetPT2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetPT2' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.OffsetPT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetPT3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.OffsetPT3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetPT3' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.OffsetPT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempoIncCaricoBase() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TempoIncCaricoBaseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoIncCaricoBase' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TempoIncCaricoBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempoDecCaricoBase() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TempoDecCaricoBaseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoDecCaricoBase' nella tabella 'TabCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TempoDecCaricoBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_NTC_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Soglia_Alm_NTC_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_NTC_min' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Soglia_Alm_NTC_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_NTC_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Soglia_Alm_NTC_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_NTC_max' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Soglia_Alm_NTC_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT1_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Soglia_Alm_PT1_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT1_min' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Soglia_Alm_PT1_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT1_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Soglia_Alm_PT1_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT1_max' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Soglia_Alm_PT1_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT2_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Soglia_Alm_PT2_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT2_min' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Soglia_Alm_PT2_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT2_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Soglia_Alm_PT2_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT2_max' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Soglia_Alm_PT2_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT3_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Soglia_Alm_PT3_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT3_min' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Soglia_Alm_PT3_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT3_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Soglia_Alm_PT3_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT3_max' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Soglia_Alm_PT3_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_010V_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Soglia_Alm_010V_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_010V_min' nella tabella 'TabCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Soglia_Alm_010V_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_010V_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Soglia_Alm_010V_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_010V_max' nella tabella 'TabCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Soglia_Alm_010V_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_SMS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_SMSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_SMS' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_SMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Registrazione() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.RegistrazioneColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Registrazione' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.RegistrazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Int_Registrazioni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Int_RegistrazioniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Int_Registrazioni' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Int_RegistrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlagVari() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.FlagVariColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FlagVari' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.FlagVariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InDigitali() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.InDigitaliColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'InDigitali' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.InDigitaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneInNTC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.DescrizioneInNTCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneInNTC' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.DescrizioneInNTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneInPT2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.DescrizioneInPT2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneInPT2' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.DescrizioneInPT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneInPT3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.DescrizioneInPT3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneInPT3' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.DescrizioneInPT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneIn010V() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.DescrizioneIn010VColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneIn010V' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.DescrizioneIn010VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_PT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_FlagVari_PT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_PT1' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_FlagVari_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_PT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_InDgt_PT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_PT1' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_InDgt_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_PT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_Ritardo_PT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_PT1' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_Ritardo_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_PT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_FlagVari_PT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_PT2' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_FlagVari_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_PT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_InDgt_PT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_PT2' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_InDgt_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_PT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_Ritardo_PT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_PT2' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_Ritardo_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_PT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_FlagVari_PT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_PT3' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_FlagVari_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_PT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_InDgt_PT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_PT3' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_InDgt_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_PT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_Ritardo_PT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_PT3' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_Ritardo_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_NTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_FlagVari_NTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_NTC' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_FlagVari_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_NTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_InDgt_NTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_NTC' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_InDgt_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_NTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_Ritardo_NTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_NTC' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_Ritardo_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Alm_FlagVari_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_0_10V' nella tabella 'TabCaldaia' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Alm_FlagVari_0_10VColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
