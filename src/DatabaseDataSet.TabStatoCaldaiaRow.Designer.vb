Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabSlaveBririzoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_LimiteAntigeloNull()
            Me(Me.tableTabSlaveBririzo.K_LimiteAntigeloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ1_TempManualeNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ1_TempManualeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ1_TempManualeNull()
            Me(Me.tableTabSlaveBririzo.KZ1_TempManualeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ1_TempComfort_InvNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ1_TempComfort_InvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ1_TempComfort_InvNull()
            Me(Me.tableTabSlaveBririzo.KZ1_TempComfort_InvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ1_TempComfort_EstNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ1_TempComfort_EstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ1_TempComfort_EstNull()
            Me(Me.tableTabSlaveBririzo.KZ1_TempComfort_EstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ1_TempRidotto_InvNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ1_TempRidotto_InvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ1_TempRidotto_InvNull()
            Me(Me.tableTabSlaveBririzo.KZ1_TempRidotto_InvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ1_TempRidotto_EstNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ1_TempRidotto_EstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ1_TempRidotto_EstNull()
            Me(Me.tableTabSlaveBririzo.KZ1_TempRidotto_EstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ1_OffsetSondaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ1_OffsetSondaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ1_OffsetSondaNull()
            Me(Me.tableTabSlaveBririzo.KZ1_OffsetSondaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ2_TempManualeNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ2_TempManualeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ2_TempManualeNull()
            Me(Me.tableTabSlaveBririzo.KZ2_TempManualeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ2_TempComfort_InvNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ2_TempComfort_InvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ2_TempComfort_InvNull()
            Me(Me.tableTabSlaveBririzo.KZ2_TempComfort_InvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ2_TempComfort_EstNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ2_TempComfort_EstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ2_TempComfort_EstNull()
            Me(Me.tableTabSlaveBririzo.KZ2_TempComfort_EstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ2_TempRidotto_InvNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ2_TempRidotto_InvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ2_TempRidotto_InvNull()
            Me(Me.tableTabSlaveBririzo.KZ2_TempRidotto_InvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ2_TempRidotto_EstNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ2_TempRidotto_EstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ2_TempRidotto_EstNull()
            Me(Me.tableTabSlaveBririzo.KZ2_TempRidotto_EstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ2_OffsetSondaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ2_OffsetSondaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ2_OffsetSondaNull()
            Me(Me.tableTabSlaveBririzo.KZ2_OffsetSondaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ1_ImpostazioniNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ1_ImpostazioniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ1_ImpostazioniNull()
            Me(Me.tableTabSlaveBririzo.KZ1_ImpostazioniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKZ2_ImpostazioniNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.KZ2_ImpostazioniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKZ2_ImpostazioniNull()
            Me(Me.tableTabSlaveBririzo.KZ2_ImpostazioniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_AbilGenNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.K_AbilGenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_AbilGenNull()
            Me(Me.tableTabSlaveBririzo.K_AbilGenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTollerAllTrafNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.TollerAllTrafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTollerAllTrafNull()
            Me(Me.tableTabSlaveBririzo.TollerAllTrafColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpzEmbeddedNull() As Boolean
            Return Me.IsNull(Me.tableTabSlaveBririzo.OpzEmbeddedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpzEmbeddedNull()
            Me(Me.tableTabSlaveBririzo.OpzEmbeddedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabStatoCaldaiaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabStatoCaldaia As TabStatoCaldaiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabStatoCaldaia = CType(Me.Table,TabStatoCaldaiaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                If Me.IsIDMasterNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabStatoCaldaia.IDMasterColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave1() As Short
            Get
                Return CType(Me(Me.tableTabStatoCaldaia.IndSlave1Column),Short)
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.IndSlave1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave2() As Short
            Get
                Return CType(Me(Me.tableTabStatoCaldaia.IndSlave2Column),Short)
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.IndSlave2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataOra() As Date
            Get
                Return CType(Me(Me.tableTabStatoCaldaia.DataOraColumn),Date)
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.DataOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.StatoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InDigitali() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.InDigitaliColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'InDigitali' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.InDigitaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In_NTC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.In_NTCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In_NTC' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.In_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In_PT1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.In_PT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In_PT1' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.In_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In_PT2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.In_PT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In_PT2' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.In_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In_PT3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.In_PT3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In_PT3' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.In_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In_010V() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.In_010VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In_010V' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.In_010VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutDigit() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.OutDigitColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OutDigit' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.OutDigitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RichiesteAttive() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.RichiesteAttiveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RichiesteAttive' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.RichiesteAttiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperatura_PF1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Temperatura_PF1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperatura_PF1' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Temperatura_PF1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperatura_PF2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Temperatura_PF2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperatura_PF2' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Temperatura_PF2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperatura_010V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Temperatura_010VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperatura_010V' nella tabella 'TabStatoCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Temperatura_010VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperatura_Sanit() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Temperatura_SanitColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperatura_Sanit' nella tabella 'TabStatoCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Temperatura_SanitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperatura_Mix() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Temperatura_MixColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperatura_Mix' nella tabella 'TabStatoCaldaia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Temperatura_MixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Potenza_Cascata() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Potenza_CascataColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Potenza_Cascata' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Potenza_CascataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProgrammaOrario() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.ProgrammaOrarioColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProgrammaOrario' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.ProgrammaOrarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroStart() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.NumeroStartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroStart' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.NumeroStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OreFunz() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.OreFunzColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreFunz' nella tabella 'TabStatoCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.OreFunzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForzatureAttive() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.ForzatureAttiveColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ForzatureAttive' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.ForzatureAttiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoFunzionamento() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.TipoFunzionamentoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoFunzionamento' nella tabella 'TabStatoCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.TipoFunzionamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempSetManuale() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.TempSetManualeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempSetManuale' nella tabella 'TabStatoCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.TempSetManualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_NTC_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Soglia_Alm_NTC_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_NTC_min' nella tabella 'TabStatoCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Soglia_Alm_NTC_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_NTC_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Soglia_Alm_NTC_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_NTC_max' nella tabella 'TabStatoCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Soglia_Alm_NTC_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT1_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT1_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT1_min' nella tabella 'TabStatoCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT1_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT1_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT1_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT1_max' nella tabella 'TabStatoCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT1_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT2_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT2_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT2_min' nella tabella 'TabStatoCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabStatoCaldaia.Soglia_Alm_PT2_minColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
