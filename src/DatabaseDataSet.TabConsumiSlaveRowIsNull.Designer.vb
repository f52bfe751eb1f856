Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabConsumiSlaveRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TA_Z2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TA_Z2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TA_Z2' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TA_Z2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flags2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.Flags2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Flags2' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.Flags2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flags1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.Flags1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Flags1' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.Flags1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabConsumiSlave.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabConsumiSlave.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.LocazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocazioneNull()
            Me(Me.tableTabConsumiSlave.LocazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInquilinoNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.InquilinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInquilinoNull()
            Me(Me.tableTabConsumiSlave.InquilinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSerieCont1Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.NumSerieCont1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSerieCont1Null()
            Me(Me.tableTabConsumiSlave.NumSerieCont1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSerieCont2Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.NumSerieCont2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSerieCont2Null()
            Me(Me.tableTabConsumiSlave.NumSerieCont2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllarmiNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.AllarmiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllarmiNull()
            Me(Me.tableTabConsumiSlave.AllarmiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnRiscNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.EnRiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnRiscNull()
            Me(Me.tableTabConsumiSlave.EnRiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnRaffNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.EnRaffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnRaffNull()
            Me(Me.tableTabConsumiSlave.EnRaffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsumoAcquaCaldaNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.ConsumoAcquaCaldaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsumoAcquaCaldaNull()
            Me(Me.tableTabConsumiSlave.ConsumoAcquaCaldaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsumoAcquaFreddaNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.ConsumoAcquaFreddaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsumoAcquaFreddaNull()
            Me(Me.tableTabConsumiSlave.ConsumoAcquaFreddaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsumoAcqua3Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.ConsumoAcqua3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsumoAcqua3Null()
            Me(Me.tableTabConsumiSlave.ConsumoAcqua3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortataTotNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.PortataTotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortataTotNull()
            Me(Me.tableTabConsumiSlave.PortataTotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempMandataNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TempMandataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempMandataNull()
            Me(Me.tableTabConsumiSlave.TempMandataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempRitornoNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TempRitornoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempRitornoNull()
            Me(Me.tableTabConsumiSlave.TempRitornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempRiscSetNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TempRiscSetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempRiscSetNull()
            Me(Me.tableTabConsumiSlave.TempRiscSetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempRiscEffNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TempRiscEffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempRiscEffNull()
            Me(Me.tableTabConsumiSlave.TempRiscEffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAmbSetNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TempAmbSetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAmbSetNull()
            Me(Me.tableTabConsumiSlave.TempAmbSetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAmbEffNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TempAmbEffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAmbEffNull()
            Me(Me.tableTabConsumiSlave.TempAmbEffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempEstNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TempEstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempEstNull()
            Me(Me.tableTabConsumiSlave.TempEstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCicloNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.CicloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCicloNull()
            Me(Me.tableTabConsumiSlave.CicloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAperturaMixNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.AperturaMixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAperturaMixNull()
            Me(Me.tableTabConsumiSlave.AperturaMixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANull()
            Me(Me.tableTabConsumiSlave.TAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStagioneNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.StagioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStagioneNull()
            Me(Me.tableTabConsumiSlave.StagioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPotenzaNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.PotenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPotenzaNull()
            Me(Me.tableTabConsumiSlave.PotenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempoRiscNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TempoRiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempoRiscNull()
            Me(Me.tableTabConsumiSlave.TempoRiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempoSanitNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TempoSanitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempoSanitNull()
            Me(Me.tableTabConsumiSlave.TempoSanitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagsNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.FlagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagsNull()
            Me(Me.tableTabConsumiSlave.FlagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortataIstNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.PortataIstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortataIstNull()
            Me(Me.tableTabConsumiSlave.PortataIstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAmbSet_Z2Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TempAmbSet_Z2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAmbSet_Z2Null()
            Me(Me.tableTabConsumiSlave.TempAmbSet_Z2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAmbEff_Z2Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TempAmbEff_Z2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAmbEff_Z2Null()
            Me(Me.tableTabConsumiSlave.TempAmbEff_Z2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCiclo_Z2Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.Ciclo_Z2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCiclo_Z2Null()
            Me(Me.tableTabConsumiSlave.Ciclo_Z2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTA_Z2Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.TA_Z2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTA_Z2Null()
            Me(Me.tableTabConsumiSlave.TA_Z2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlags2Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.Flags2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlags2Null()
            Me(Me.tableTabConsumiSlave.Flags2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlags1Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiSlave.Flags1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlags1Null()
            Me(Me.tableTabConsumiSlave.Flags1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabCaldaiaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabCaldaia As TabCaldaiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabCaldaia = CType(Me.Table,TabCaldaiaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave1() As Short
            Get
                Return CType(Me(Me.tableTabCaldaia.IndSlave1Column),Short)
            End Get
            Set
                Me(Me.tableTabCaldaia.IndSlave1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave2() As Short
            Get
                Return CType(Me(Me.tableTabCaldaia.IndSlave2Column),Short)
            End Get
            Set
                Me(Me.tableTabCaldaia.IndSlave2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.MatricolaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreConfig() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ContatoreConfigColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreConfig' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ContatoreConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RevFW() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.RevFWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RevFW' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.RevFWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Locazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.LocazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Locazione' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.LocazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lingua() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.LinguaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Lingua' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.LinguaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModCaldaia() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ModCaldaiaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ModCaldaia' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ModCaldaiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SondaExt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.SondaExtColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SondaExt' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.SondaExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CaricoBase() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.CaricoBaseColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CaricoBase' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.CaricoBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RitardoCaldSucc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.RitardoCaldSuccColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitardoCaldSucc' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.RitardoCaldSuccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DifferenzCaldColl() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.DifferenzCaldCollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DifferenzCaldColl' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.DifferenzCaldCollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempoInvCascata() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TempoInvCascataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoInvCascata' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TempoInvCascataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoBruciatore() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TipoBruciatoreColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoBruciatore' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TipoBruciatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempoMinON() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TempoMinONColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoMinON' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TempoMinONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CampoModulazSup() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.CampoModulazSupColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CampoModulazSup' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.CampoModulazSupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CampoModulazInf() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.CampoModulazInfColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CampoModulazInf' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.CampoModulazInfColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
