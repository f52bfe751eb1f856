Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataInizioInverno() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.DataInizioInvernoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioInverno' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.DataInizioInvernoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataFineInverno() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.DataFineInvernoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataFineInverno' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.DataFineInvernoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataInizioEstate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.DataInizioEstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioEstate' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.DataInizioEstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataFineEstate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.DataFineEstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataFineEstate' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.DataFineEstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoFunzionamento() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.TipoFunzionamentoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoFunzionamento' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.TipoFunzionamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetNTC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.OffsetNTCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetNTC' nella tabella 'TabGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.OffsetNTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetPT1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.OffsetPT1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetPT1' nella tabella 'TabGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.OffsetPT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetPT2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.OffsetPT2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetPT2' nella tabella 'TabGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.OffsetPT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetPT3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.OffsetPT3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetPT3' nella tabella 'TabGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.OffsetPT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Registrazione() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.RegistrazioneColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Registrazione' nella tabella 'TabGestioneImpianto' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.RegistrazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Int_Registrazione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Int_RegistrazioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Int_Registrazione' nella tabella 'TabGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Int_RegistrazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_PT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_FlagVari_PT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_PT1' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_FlagVari_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_PT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_InDgt_PT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_PT1' nella tabella 'TabGestioneImpianto' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_InDgt_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_PT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_Ritardo_PT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_PT1' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_Ritardo_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_PT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_FlagVari_PT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_PT2' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_FlagVari_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_PT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_InDgt_PT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_PT2' nella tabella 'TabGestioneImpianto' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_InDgt_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_PT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_Ritardo_PT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_PT2' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_Ritardo_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_PT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_FlagVari_PT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_PT3' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_FlagVari_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_PT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_InDgt_PT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_PT3' nella tabella 'TabGestioneImpianto' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_InDgt_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_PT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_Ritardo_PT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_PT3' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_Ritardo_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_NTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_FlagVari_NTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_NTC' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_FlagVari_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_NTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_InDgt_NTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_NTC' nella tabella 'TabGestioneImpianto' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_InDgt_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_NTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_Ritardo_NTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_NTC' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_Ritardo_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_FlagVari_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_0_10V' nella tabella 'TabGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_FlagVari_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_InDgt_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_0_10V' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_InDgt_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_Ritardo_0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_0_10V' nella tabella 'TabGestioneImpianto' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_Ritardo_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_FlagVari_4_20mA() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_FlagVari_4_20mAColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_FlagVari_4_20mA' nella tabella 'TabGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_FlagVari_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_InDgt_4_20mA() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_InDgt_4_20mAColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_InDgt_4_20mA' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_InDgt_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alm_Ritardo_4_20mA() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Alm_Ritardo_4_20mAColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Alm_Ritardo_4_20mA' nella tabella 'TabGestioneImpianto' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Alm_Ritardo_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabGestioneImpianto.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabGestioneImpianto.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.LocazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocazioneNull()
            Me(Me.tableTabGestioneImpianto.LocazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRevFWNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.RevFWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRevFWNull()
            Me(Me.tableTabGestioneImpianto.RevFWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreConfigNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.ContatoreConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreConfigNull()
            Me(Me.tableTabGestioneImpianto.ContatoreConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinguaNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.LinguaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinguaNull()
            Me(Me.tableTabGestioneImpianto.LinguaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSondaExtNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.SondaExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSondaExtNull()
            Me(Me.tableTabGestioneImpianto.SondaExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpostazioneIngressiNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.ImpostazioneIngressiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpostazioneIngressiNull()
            Me(Me.tableTabGestioneImpianto.ImpostazioneIngressiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValore0VNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Valore0VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValore0VNull()
            Me(Me.tableTabGestioneImpianto.Valore0VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValore10VNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Valore10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValore10VNull()
            Me(Me.tableTabGestioneImpianto.Valore10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValore4mANull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Valore4mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValore4mANull()
            Me(Me.tableTabGestioneImpianto.Valore4mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValore20mANull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Valore20mAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValore20mANull()
            Me(Me.tableTabGestioneImpianto.Valore20mAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT1_minNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Soglia_Alm_PT1_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT1_minNull()
            Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT1_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT1_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Soglia_Alm_PT1_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT1_maxNull()
            Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT1_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT2_minNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Soglia_Alm_PT2_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT2_minNull()
            Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT2_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT2_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Soglia_Alm_PT2_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT2_maxNull()
            Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT2_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT3_minNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Soglia_Alm_PT3_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT3_minNull()
            Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT3_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT3_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabGestioneImpianto.Soglia_Alm_PT3_maxColumn)
        End Function
        
    End Class
    
End Class
