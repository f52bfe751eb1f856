Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabCaldaiaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT1_minNull()
            Me(Me.tableTabCaldaia.Soglia_Alm_PT1_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT1_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Soglia_Alm_PT1_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT1_maxNull()
            Me(Me.tableTabCaldaia.Soglia_Alm_PT1_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT2_minNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Soglia_Alm_PT2_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT2_minNull()
            Me(Me.tableTabCaldaia.Soglia_Alm_PT2_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT2_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Soglia_Alm_PT2_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT2_maxNull()
            Me(Me.tableTabCaldaia.Soglia_Alm_PT2_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT3_minNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Soglia_Alm_PT3_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT3_minNull()
            Me(Me.tableTabCaldaia.Soglia_Alm_PT3_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT3_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Soglia_Alm_PT3_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_PT3_maxNull()
            Me(Me.tableTabCaldaia.Soglia_Alm_PT3_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_010V_minNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Soglia_Alm_010V_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_010V_minNull()
            Me(Me.tableTabCaldaia.Soglia_Alm_010V_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_010V_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Soglia_Alm_010V_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_010V_maxNull()
            Me(Me.tableTabCaldaia.Soglia_Alm_010V_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_SMSNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_SMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_SMSNull()
            Me(Me.tableTabCaldaia.Alm_SMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistrazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.RegistrazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistrazioneNull()
            Me(Me.tableTabCaldaia.RegistrazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInt_RegistrazioniNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Int_RegistrazioniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInt_RegistrazioniNull()
            Me(Me.tableTabCaldaia.Int_RegistrazioniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagVariNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.FlagVariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagVariNull()
            Me(Me.tableTabCaldaia.FlagVariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInDigitaliNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.InDigitaliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInDigitaliNull()
            Me(Me.tableTabCaldaia.InDigitaliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneInNTCNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.DescrizioneInNTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneInNTCNull()
            Me(Me.tableTabCaldaia.DescrizioneInNTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneInPT2Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.DescrizioneInPT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneInPT2Null()
            Me(Me.tableTabCaldaia.DescrizioneInPT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneInPT3Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.DescrizioneInPT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneInPT3Null()
            Me(Me.tableTabCaldaia.DescrizioneInPT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneIn010VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.DescrizioneIn010VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneIn010VNull()
            Me(Me.tableTabCaldaia.DescrizioneIn010VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_FlagVari_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_PT1Null()
            Me(Me.tableTabCaldaia.Alm_FlagVari_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_InDgt_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_PT1Null()
            Me(Me.tableTabCaldaia.Alm_InDgt_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_Ritardo_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_PT1Null()
            Me(Me.tableTabCaldaia.Alm_Ritardo_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_FlagVari_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_PT2Null()
            Me(Me.tableTabCaldaia.Alm_FlagVari_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_InDgt_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_PT2Null()
            Me(Me.tableTabCaldaia.Alm_InDgt_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_Ritardo_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_PT2Null()
            Me(Me.tableTabCaldaia.Alm_Ritardo_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_FlagVari_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_PT3Null()
            Me(Me.tableTabCaldaia.Alm_FlagVari_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_InDgt_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_PT3Null()
            Me(Me.tableTabCaldaia.Alm_InDgt_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_Ritardo_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_PT3Null()
            Me(Me.tableTabCaldaia.Alm_Ritardo_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_FlagVari_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_NTCNull()
            Me(Me.tableTabCaldaia.Alm_FlagVari_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_InDgt_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_NTCNull()
            Me(Me.tableTabCaldaia.Alm_InDgt_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_Ritardo_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_NTCNull()
            Me(Me.tableTabCaldaia.Alm_Ritardo_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_FlagVari_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_0_10VNull()
            Me(Me.tableTabCaldaia.Alm_FlagVari_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_InDgt_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_0_10VNull()
            Me(Me.tableTabCaldaia.Alm_InDgt_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Alm_Ritardo_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_0_10VNull()
            Me(Me.tableTabCaldaia.Alm_Ritardo_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Temp_SondaFumiNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Soglia_Temp_SondaFumiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Temp_SondaFumiNull()
            Me(Me.tableTabCaldaia.Soglia_Temp_SondaFumiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaPompaAnticondensaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaPompaAnticondensaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaPompaAnticondensaNull()
            Me(Me.tableTabCaldaia.TemperaturaPompaAnticondensaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatore_PesoImpulsoNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Contatore_PesoImpulsoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatore_PesoImpulsoNull()
            Me(Me.tableTabCaldaia.Contatore_PesoImpulsoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatore_SogliaAllarmeNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Contatore_SogliaAllarmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatore_SogliaAllarmeNull()
            Me(Me.tableTabCaldaia.Contatore_SogliaAllarmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatore_TempoResetNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Contatore_TempoResetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatore_TempoResetNull()
            Me(Me.tableTabCaldaia.Contatore_TempoResetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreReintegroNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ContatoreReintegroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreReintegroNull()
            Me(Me.tableTabCaldaia.ContatoreReintegroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSondaFumiNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.SondaFumiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSondaFumiNull()
            Me(Me.tableTabCaldaia.SondaFumiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVminStart_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.VminStart_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVminStart_0_10VNull()
            Me(Me.tableTabCaldaia.VminStart_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaSetpoint0VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaSetpoint0VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaSetpoint0VNull()
            Me(Me.tableTabCaldaia.TemperaturaSetpoint0VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaSetpoint10VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaSetpoint10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaSetpoint10VNull()
            Me(Me.tableTabCaldaia.TemperaturaSetpoint10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroBoilerStandbyNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.NumeroBoilerStandbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroBoilerStandbyNull()
            Me(Me.tableTabCaldaia.NumeroBoilerStandbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEsclusoCascataNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.EsclusoCascataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEsclusoCascataNull()
            Me(Me.tableTabCaldaia.EsclusoCascataColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabStatoGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabStatoGestioneImpianto As TabStatoGestioneImpiantoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabStatoGestioneImpianto = CType(Me.Table,TabStatoGestioneImpiantoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabStatoGestioneImpianto' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave1() As Short 
            Get
                Return CType(Me(Me.tableTabStatoGestioneImpianto.IndSlave1Column),Short)
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.IndSlave1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave2() As Short 
            Get
                Return CType(Me(Me.tableTabStatoGestioneImpianto.IndSlave2Column),Short)
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.IndSlave2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataOra() As Date
            Get
                Return CType(Me(Me.tableTabStatoGestioneImpianto.DataOraColumn),Date)
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.DataOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.MatricolaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola' nella tabella 'TabStatoGestioneImpianto' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Locazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.LocazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Locazione' nella tabella 'TabStatoGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.LocazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RevFW() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.RevFWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RevFW' nella tabella 'TabStatoGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.RevFWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreConfig() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.ContatoreConfigColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreConfig' nella tabella 'TabStatoGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.ContatoreConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lingua() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.LinguaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Lingua' nella tabella 'TabStatoGestioneImpianto' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.LinguaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SondaExt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.SondaExtColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SondaExt' nella tabella 'TabStatoGestioneImpianto' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.SondaExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpostazioneIngressi() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.ImpostazioneIngressiColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpostazioneIngressi' nella tabella 'TabStatoGestioneIm"& _ 
                            "pianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.ImpostazioneIngressiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valore_0V() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Valore_0VColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore_0V' nella tabella 'TabStatoGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Valore_0VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valore_10V() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoGestioneImpianto.Valore_10VColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore_10V' nella tabella 'TabStatoGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoGestioneImpianto.Valore_10VColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
