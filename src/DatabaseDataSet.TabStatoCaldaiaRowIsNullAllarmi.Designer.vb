Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabStatoCaldaiaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoBruciatoreNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.TipoBruciatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoBruciatoreNull()
            Me(Me.tableTabStatoCaldaia.TipoBruciatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagVariNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.FlagVariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagVariNull()
            Me(Me.tableTabStatoCaldaia.FlagVariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitaMisuraNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.UnitaMisuraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitaMisuraNull()
            Me(Me.tableTabStatoCaldaia.UnitaMisuraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneInNTCNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.DescrizioneInNTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneInNTCNull()
            Me(Me.tableTabStatoCaldaia.DescrizioneInNTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneInPT2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.DescrizioneInPT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneInPT2Null()
            Me(Me.tableTabStatoCaldaia.DescrizioneInPT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneInPT3Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.DescrizioneInPT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneInPT3Null()
            Me(Me.tableTabStatoCaldaia.DescrizioneInPT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneIn010VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.DescrizioneIn010VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneIn010VNull()
            Me(Me.tableTabStatoCaldaia.DescrizioneIn010VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneOutR1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.DescrizioneOutR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneOutR1Null()
            Me(Me.tableTabStatoCaldaia.DescrizioneOutR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneOutR2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.DescrizioneOutR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneOutR2Null()
            Me(Me.tableTabStatoCaldaia.DescrizioneOutR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMix_SetPointNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Mix_SetPointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMix_SetPointNull()
            Me(Me.tableTabStatoCaldaia.Mix_SetPointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMix_TempAttualeNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Mix_TempAttualeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMix_TempAttualeNull()
            Me(Me.tableTabStatoCaldaia.Mix_TempAttualeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMix_AperturaNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Mix_AperturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMix_AperturaNull()
            Me(Me.tableTabStatoCaldaia.Mix_AperturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_FlagVari_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_PT1Null()
            Me(Me.tableTabStatoCaldaia.Alm_FlagVari_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_InDgt_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_PT1Null()
            Me(Me.tableTabStatoCaldaia.Alm_InDgt_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_PT1Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_Ritardo_PT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_PT1Null()
            Me(Me.tableTabStatoCaldaia.Alm_Ritardo_PT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_FlagVari_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_PT2Null()
            Me(Me.tableTabStatoCaldaia.Alm_FlagVari_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_InDgt_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_PT2Null()
            Me(Me.tableTabStatoCaldaia.Alm_InDgt_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_PT2Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_Ritardo_PT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_PT2Null()
            Me(Me.tableTabStatoCaldaia.Alm_Ritardo_PT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_FlagVari_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_PT3Null()
            Me(Me.tableTabStatoCaldaia.Alm_FlagVari_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_InDgt_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_PT3Null()
            Me(Me.tableTabStatoCaldaia.Alm_InDgt_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_PT3Null() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_Ritardo_PT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_PT3Null()
            Me(Me.tableTabStatoCaldaia.Alm_Ritardo_PT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_FlagVari_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_NTCNull()
            Me(Me.tableTabStatoCaldaia.Alm_FlagVari_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_InDgt_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_NTCNull()
            Me(Me.tableTabStatoCaldaia.Alm_InDgt_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_NTCNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_Ritardo_NTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_NTCNull()
            Me(Me.tableTabStatoCaldaia.Alm_Ritardo_NTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_FlagVari_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_FlagVari_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_FlagVari_0_10VNull()
            Me(Me.tableTabStatoCaldaia.Alm_FlagVari_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_InDgt_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_InDgt_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_InDgt_0_10VNull()
            Me(Me.tableTabStatoCaldaia.Alm_InDgt_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlm_Ritardo_0_10VNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Alm_Ritardo_0_10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlm_Ritardo_0_10VNull()
            Me(Me.tableTabStatoCaldaia.Alm_Ritardo_0_10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllarmiNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.AllarmiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllarmiNull()
            Me(Me.tableTabStatoCaldaia.AllarmiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoLetturaNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.TipoLetturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoLetturaNull()
            Me(Me.tableTabStatoCaldaia.TipoLetturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpostazProgrOrariaNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.ImpostazProgrOrariaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpostazProgrOrariaNull()
            Me(Me.tableTabStatoCaldaia.ImpostazProgrOrariaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPotenzaSegnaleGSMNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.PotenzaSegnaleGSMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPotenzaSegnaleGSMNull()
            Me(Me.tableTabStatoCaldaia.PotenzaSegnaleGSMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Temp_SondaFumiNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Soglia_Temp_SondaFumiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Temp_SondaFumiNull()
            Me(Me.tableTabStatoCaldaia.Soglia_Temp_SondaFumiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatore_PesoImpulsoNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Contatore_PesoImpulsoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatore_PesoImpulsoNull()
            Me(Me.tableTabStatoCaldaia.Contatore_PesoImpulsoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatore_SogliaAllarmeNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Contatore_SogliaAllarmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatore_SogliaAllarmeNull()
            Me(Me.tableTabStatoCaldaia.Contatore_SogliaAllarmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatore_TempoResetNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Contatore_TempoResetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatore_TempoResetNull()
            Me(Me.tableTabStatoCaldaia.Contatore_TempoResetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatore_TotaleNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Contatore_TotaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatore_TotaleNull()
            Me(Me.tableTabStatoCaldaia.Contatore_TotaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatore_ParzialeNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoCaldaia.Contatore_ParzialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatore_ParzialeNull()
            Me(Me.tableTabStatoCaldaia.Contatore_ParzialeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabAllarmiRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabAllarmi As TabAllarmiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabAllarmi = CType(Me.Table,TabAllarmiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAllarmi.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabAllarmi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAllarmi.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave1() As Short
            Get
                Return CType(Me(Me.tableTabAllarmi.IndSlave1Column),Short)
            End Get
            Set
                Me(Me.tableTabAllarmi.IndSlave1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave2() As Short
            Get
                Return CType(Me(Me.tableTabAllarmi.IndSlave2Column),Short)
            End Get
            Set
                Me(Me.tableTabAllarmi.IndSlave2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataOra() As Date
            Get
                Return CType(Me(Me.tableTabAllarmi.DataOraColumn),Date)
            End Get
            Set
                Me(Me.tableTabAllarmi.DataOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoScheda() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabAllarmi.TipoSchedaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoScheda' nella tabella 'TabAllarmi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAllarmi.TipoSchedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allarmi() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabAllarmi.AllarmiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Allarmi' nella tabella 'TabAllarmi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAllarmi.AllarmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabAllarmi.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabAllarmi.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoSchedaNull() As Boolean
            Return Me.IsNull(Me.tableTabAllarmi.TipoSchedaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoSchedaNull()
            Me(Me.tableTabAllarmi.TipoSchedaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllarmiNull() As Boolean
            Return Me.IsNull(Me.tableTabAllarmi.AllarmiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllarmiNull()
            Me(Me.tableTabAllarmi.AllarmiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabConsumiMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabConsumiMaster As TabConsumiMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabConsumiMaster = CType(Me.Table,TabConsumiMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiMaster.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabConsumiMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiMaster.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataOra() As Date
            Get
                Return CType(Me(Me.tableTabConsumiMaster.DataOraColumn),Date)
            End Get
            Set
                Me(Me.tableTabConsumiMaster.DataOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiMaster.NomeIn1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeIn1' nella tabella 'TabConsumiMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiMaster.NomeIn1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiMaster.NomeIn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeIn2' nella tabella 'TabConsumiMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiMaster.NomeIn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiMaster.NomeIn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeIn3' nella tabella 'TabConsumiMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiMaster.NomeIn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiMaster.NomeIn4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeIn4' nella tabella 'TabConsumiMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiMaster.NomeIn4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiMaster.In1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In1' nella tabella 'TabConsumiMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiMaster.In1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiMaster.In2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In2' nella tabella 'TabConsumiMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiMaster.In2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In3() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiMaster.In3Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In3' nella tabella 'TabConsumiMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiMaster.In3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In4() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiMaster.In4Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In4' nella tabella 'TabConsumiMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiMaster.In4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
