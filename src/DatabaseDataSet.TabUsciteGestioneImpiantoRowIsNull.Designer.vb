Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabUsciteGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_PidD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PidDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_PidD' nella tabella 'TabUsciteGestioneImpi"& _ 
                            "anto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PidDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Corsa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_CorsaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Corsa' nella tabella 'TabUsciteGestioneImpi"& _ 
                            "anto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_CorsaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_3pt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_3ptColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_3pt' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_3ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_RichiestaCaldaia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_RichiestaCaldaiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_RichiestaCaldaia' nella tabella 'TabUscite"& _ 
                            "GestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_RichiestaCaldaiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutPropInAn() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAnColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutPropInAn' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutPropInAn_IndRif() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_IndRifColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutPropInAn_IndRif' nella tabella 'TabUsciteGestion"& _ 
                            "eImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_IndRifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutPropInAn_SondaA() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_SondaAColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutPropInAn_SondaA' nella tabella 'TabUsciteGestion"& _ 
                            "eImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_SondaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutPropInAn_SondaB() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_SondaBColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutPropInAn_SondaB' nella tabella 'TabUsciteGestion"& _ 
                            "eImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_SondaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutPropInAn_DeltaMin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_DeltaMinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutPropInAn_DeltaMin' nella tabella 'TabUsciteGest"& _ 
                            "ioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_DeltaMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutPropInAn_DeltaMax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_DeltaMaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutPropInAn_DeltaMax' nella tabella 'TabUsciteGest"& _ 
                            "ioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutPropInAn_DeltaMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutPropBririzo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutPropBririzo' nella tabella 'TabUsciteGestioneImp"& _ 
                            "ianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutPropBririzo_IndMin() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_IndMinColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutPropBririzo_IndMin' nella tabella 'TabUsciteGesti"& _ 
                            "oneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_IndMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutPropBririzo_IndMax() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_IndMaxColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutPropBririzo_IndMax' nella tabella 'TabUsciteGesti"& _ 
                            "oneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_IndMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutPropBririzo_OutMin() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_OutMinColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutPropBririzo_OutMin' nella tabella 'TabUsciteGesti"& _ 
                            "oneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_OutMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutPropBririzo_OutMax() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_OutMaxColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutPropBririzo_OutMax' nella tabella 'TabUsciteGesti"& _ 
                            "oneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_OutMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Gen() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_GenColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_Gen' nella tabella 'TabUsciteGestioneImpianto' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_GenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Gen_Isteresi_Tempo_Attivazione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_Gen_Isteresi_Tempo_AttivazioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_Gen_Isteresi_Tempo_Attivazione' nella tabella 'TabU"& _ 
                            "sciteGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_Gen_Isteresi_Tempo_AttivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Gen_Isteresi_Tempo_Disattivazione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_Gen_Isteresi_Tempo_DisattivazioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_Gen_Isteresi_Tempo_Disattivazione' nella tabella 'Ta"& _ 
                            "bUsciteGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_Gen_Isteresi_Tempo_DisattivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_IndSondaRif() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_IndSondaRifColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_IndSondaRif' nella tabella 'TabUsciteGestion"& _ 
                            "eImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_IndSondaRifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabUsciteGestioneImpianto.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_InputDGTNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_InputDGTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_InputDGTNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_InputDGTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_InputDGT_0Null() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_InputDGT_0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_InputDGT_0Null()
            Me(Me.tableTabUsciteGestioneImpianto.C_InputDGT_0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_InputDGT_nNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_InputDGT_nColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_InputDGT_nNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_InputDGT_nColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_InputDGT_IndRifNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_InputDGT_IndRifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_InputDGT_IndRifNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_InputDGT_IndRifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTempNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTempNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_IndRifNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_IndRifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_IndRifNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_IndRifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_IsteresiNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_IsteresiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_IsteresiNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_IsteresiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_LimPT1Null() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_LimPT1Null()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_TempPT1Null() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_TempPT1Null()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_LimPT2Null() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_LimPT2Null()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_TempPT2Null() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_TempPT2Null()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_LimPT3Null() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_LimPT3Null()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_TempPT3Null() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_TempPT3Null()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_LimNTCNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimNTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_LimNTCNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimNTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_TempNTCNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempNTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_TempNTCNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempNTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_LimPT1_ENull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT1_EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_LimPT1_ENull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT1_EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_TempPT1_ENull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT1_EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_TempPT1_ENull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT1_EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_LimPT2_ENull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT2_EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_LimPT2_ENull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT2_EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_TempPT2_ENull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT2_EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_TempPT2_ENull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT2_EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_LimPT3_ENull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT3_EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_LimPT3_ENull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT3_EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_TempPT3_ENull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT3_EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_TempPT3_ENull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT3_EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_LimNTC_ENull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimNTC_EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_LimNTC_ENull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimNTC_EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_TempNTC_ENull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempNTC_EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_TempNTC_ENull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempNTC_EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_LimEXTNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimEXTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_LimEXTNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimEXTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SogliaTemp_TempEXTNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempEXTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SogliaTemp_TempEXTNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempEXTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_DeltaTempNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_DeltaTempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_DeltaTempNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_DeltaTemp_IndRifNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_IndRifColumn)
        End Function
        
    End Class
    
End Class
