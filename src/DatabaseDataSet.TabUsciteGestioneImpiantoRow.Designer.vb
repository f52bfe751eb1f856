Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabStatoGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgrammaOrarioNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.ProgrammaOrarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgrammaOrarioNull()
            Me(Me.tableTabStatoGestioneImpianto.ProgrammaOrarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpostazProgOrariaNull() As Boolean
            Return Me.IsNull(Me.tableTabStatoGestioneImpianto.ImpostazProgOrariaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpostazProgOrariaNull()
            Me(Me.tableTabStatoGestioneImpianto.ImpostazProgOrariaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabUsciteGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabUsciteGestioneImpianto As TabUsciteGestioneImpiantoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabUsciteGestioneImpianto = CType(Me.Table,TabUsciteGestioneImpiantoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabUsciteGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave1() As Short
            Get
                Return CType(Me(Me.tableTabUsciteGestioneImpianto.IndSlave1Column),Short)
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.IndSlave1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave2() As Short
            Get
                Return CType(Me(Me.tableTabUsciteGestioneImpianto.IndSlave2Column),Short)
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.IndSlave2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Out() As String
            Get
                Return CType(Me(Me.tableTabUsciteGestioneImpianto.OutColumn),String)
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.OutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_InputDGT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_InputDGTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_InputDGT' nella tabella 'TabUsciteGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_InputDGTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_InputDGT_0() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_InputDGT_0Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_InputDGT_0' nella tabella 'TabUsciteGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_InputDGT_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_InputDGT_n() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_InputDGT_nColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_InputDGT_n' nella tabella 'TabUsciteGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_InputDGT_nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_InputDGT_IndRif() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_InputDGT_IndRifColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_InputDGT_IndRif' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_InputDGT_IndRifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTempColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp' nella tabella 'TabUsciteGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_IndRif() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_IndRifColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_IndRif' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_IndRifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_Isteresi() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_IsteresiColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_Isteresi' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_IsteresiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_LimPT1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_LimPT1' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_TempPT1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_TempPT1' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_LimPT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_LimPT2' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_TempPT2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_TempPT2' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_LimPT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_LimPT3' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_TempPT3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_TempPT3' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_LimNTC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimNTCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_LimNTC' nella tabella 'TabUsciteGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimNTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_TempNTC() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempNTCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_TempNTC' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempNTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_LimPT1_E() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT1_EColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_LimPT1_E' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT1_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_TempPT1_E() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT1_EColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_TempPT1_E' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT1_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_LimPT2_E() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT2_EColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_LimPT2_E' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT2_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_TempPT2_E() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT2_EColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_TempPT2_E' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT2_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_LimPT3_E() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT3_EColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_LimPT3_E' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimPT3_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_TempPT3_E() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT3_EColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_TempPT3_E' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempPT3_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_LimNTC_E() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimNTC_EColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_LimNTC_E' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimNTC_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_TempNTC_E() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempNTC_EColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_TempNTC_E' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempNTC_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_LimEXT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimEXTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_LimEXT' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_LimEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaTemp_TempEXT() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempEXTColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaTemp_TempEXT' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaTemp_TempEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_DeltaTemp() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTempColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_DeltaTemp' nella tabella 'TabUsciteGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_DeltaTemp_IndRif() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_IndRifColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_DeltaTemp_IndRif' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_IndRifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_DeltaTemp_Isteresi() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_IsteresiColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_DeltaTemp_Isteresi' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_IsteresiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_DeltaTemp_SondaA() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_SondaAColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_DeltaTemp_SondaA' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_SondaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_DeltaTemp_SondaB() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_SondaBColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_DeltaTemp_SondaB' nella tabella 'TabUsciteGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_SondaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_DeltaTemp_Diff() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_DiffColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_DeltaTemp_Diff' nella tabella 'TabUsciteGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_DiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_DeltaTemp_Diff_Lim() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_Diff_LimColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_DeltaTemp_Diff_Lim' nella tabella 'TabUsciteGestioneImpi"& _ 
                            "anto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_DeltaTemp_Diff_LimColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
