Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabStatoCaldaiaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT2_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT2_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT2_max' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT2_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT3_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT3_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT3_min' nella tabella 'TabStatoCaldaia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT3_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT3_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT3_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT3_max' nella tabella 'TabStatoCaldaia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT3_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_010V_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Soglia_Alm_010V_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_010V_min' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Soglia_Alm_010V_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_010V_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Soglia_Alm_010V_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_010V_max' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Soglia_Alm_010V_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_SMS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_SMSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_SMS' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_SMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Registrazione() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.RegistrazioneColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Registrazione' nella tabella 'TabStatoCaldaia' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.RegistrazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Int_Registrazioni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Int_RegistrazioniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Int_Registrazioni' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Int_RegistrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn0_10V() As String
            Get
                If Me.IsNomeIn0_10VNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabStatoCaldaia.NomeIn0_10VColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.NomeIn0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperatura_ProgOr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Temperatura_ProgOrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperatura_ProgOr' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Temperatura_ProgOrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperatura_Climatico() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Temperatura_ClimaticoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperatura_Climatico' nella tabella 'TabStatoCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Temperatura_ClimaticoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperatura_Esterna() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Temperatura_EsternaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperatura_Esterna' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Temperatura_EsternaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stadio_Modulazione() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Stadio_ModulazioneColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stadio_Modulazione' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Stadio_ModulazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.P_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P_0_10V' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.P_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreTempoAttivazioneR1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.ContatoreTempoAttivazioneR1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreTempoAttivazioneR1' nella tabella 'TabStatoCaldaia'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.ContatoreTempoAttivazioneR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreTempoAttivazioneR2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.ContatoreTempoAttivazioneR2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreTempoAttivazioneR2' nella tabella 'TabStatoCaldaia'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.ContatoreTempoAttivazioneR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoBruciatore() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.TipoBruciatoreColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoBruciatore' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.TipoBruciatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlagVari() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.FlagVariColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FlagVari' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.FlagVariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitaMisura() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.UnitaMisuraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UnitaMisura' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.UnitaMisuraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneInNTC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.DescrizioneInNTCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneInNTC' nella tabella 'TabStatoCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.DescrizioneInNTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneInPT2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.DescrizioneInPT2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneInPT2' nella tabella 'TabStatoCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.DescrizioneInPT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneInPT3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.DescrizioneInPT3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneInPT3' nella tabella 'TabStatoCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.DescrizioneInPT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneIn010V() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.DescrizioneIn010VColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneIn010V' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.DescrizioneIn010VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneOutR1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.DescrizioneOutR1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneOutR1' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.DescrizioneOutR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrizioneOutR2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.DescrizioneOutR2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneOutR2' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.DescrizioneOutR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mix_SetPoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Mix_SetPointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mix_SetPoint' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Mix_SetPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mix_TempAttuale() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Mix_TempAttualeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mix_TempAttuale' nella tabella 'TabStatoCaldaia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Mix_TempAttualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mix_Apertura() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Mix_AperturaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mix_Apertura' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Mix_AperturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_PT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_FlagVari_PT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_PT1' nella tabella 'TabStatoCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_FlagVari_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_PT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_InDgt_PT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_PT1' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_InDgt_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_PT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_Ritardo_PT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_PT1' nella tabella 'TabStatoCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_Ritardo_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_PT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_FlagVari_PT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_PT2' nella tabella 'TabStatoCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_FlagVari_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_PT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_InDgt_PT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_PT2' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_InDgt_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_PT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_Ritardo_PT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_PT2' nella tabella 'TabStatoCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_Ritardo_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_PT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_FlagVari_PT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_PT3' nella tabella 'TabStatoCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_FlagVari_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_PT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_InDgt_PT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_PT3' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_InDgt_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_PT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_Ritardo_PT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_PT3' nella tabella 'TabStatoCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_Ritardo_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_NTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_FlagVari_NTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_NTC' nella tabella 'TabStatoCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_FlagVari_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_NTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_InDgt_NTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_NTC' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_InDgt_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_NTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Alm_Ritardo_NTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_NTC' nella tabella 'TabStatoCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Alm_Ritardo_NTCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
