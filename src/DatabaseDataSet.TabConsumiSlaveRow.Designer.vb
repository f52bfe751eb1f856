Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabConsumiMasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempEst() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiMaster.TempEstColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempEst' nella tabella 'TabConsumiMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiMaster.TempEstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flags() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiMaster.FlagsColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Flags' nella tabella 'TabConsumiMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiMaster.FlagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiMaster.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabConsumiMaster.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn1Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiMaster.NomeIn1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn1Null()
            Me(Me.tableTabConsumiMaster.NomeIn1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn2Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiMaster.NomeIn2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn2Null()
            Me(Me.tableTabConsumiMaster.NomeIn2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn3Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiMaster.NomeIn3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn3Null()
            Me(Me.tableTabConsumiMaster.NomeIn3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn4Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiMaster.NomeIn4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn4Null()
            Me(Me.tableTabConsumiMaster.NomeIn4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn1Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiMaster.In1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn1Null()
            Me(Me.tableTabConsumiMaster.In1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn2Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiMaster.In2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn2Null()
            Me(Me.tableTabConsumiMaster.In2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn3Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiMaster.In3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn3Null()
            Me(Me.tableTabConsumiMaster.In3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIn4Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumiMaster.In4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIn4Null()
            Me(Me.tableTabConsumiMaster.In4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempEstNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiMaster.TempEstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempEstNull()
            Me(Me.tableTabConsumiMaster.TempEstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagsNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumiMaster.FlagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagsNull()
            Me(Me.tableTabConsumiMaster.FlagsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabConsumiSlaveRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabConsumiSlave As TabConsumiSlaveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabConsumiSlave = CType(Me.Table,TabConsumiSlaveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataOra() As Date
            Get
                Return CType(Me(Me.tableTabConsumiSlave.DataOraColumn),Date)
            End Get
            Set
                Me(Me.tableTabConsumiSlave.DataOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave() As Short
            Get
                Return CType(Me(Me.tableTabConsumiSlave.IndSlaveColumn),Short)
            End Get
            Set
                Me(Me.tableTabConsumiSlave.IndSlaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.MatricolaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Locazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.LocazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Locazione' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.LocazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inquilino() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.InquilinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Inquilino' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.InquilinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumSerieCont1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.NumSerieCont1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumSerieCont1' nella tabella 'TabConsumiSlave' è DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.NumSerieCont1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumSerieCont2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.NumSerieCont2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumSerieCont2' nella tabella 'TabConsumiSlave' è DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.NumSerieCont2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allarmi() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.AllarmiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Allarmi' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.AllarmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnRisc() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.EnRiscColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EnRisc' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.EnRiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnRaff() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.EnRaffColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EnRaff' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.EnRaffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConsumoAcquaCalda() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.ConsumoAcquaCaldaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConsumoAcquaCalda' nella tabella 'TabConsumiSlave' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.ConsumoAcquaCaldaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConsumoAcquaFredda() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.ConsumoAcquaFreddaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConsumoAcquaFredda' nella tabella 'TabConsumiSlave' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.ConsumoAcquaFreddaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConsumoAcqua3() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.ConsumoAcqua3Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConsumoAcqua3' nella tabella 'TabConsumiSlave' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.ConsumoAcqua3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortataTot() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.PortataTotColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PortataTot' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.PortataTotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempMandata() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TempMandataColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempMandata' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TempMandataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempRitorno() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TempRitornoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempRitorno' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TempRitornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempRiscSet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TempRiscSetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempRiscSet' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TempRiscSetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempRiscEff() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TempRiscEffColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempRiscEff' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TempRiscEffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAmbSet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TempAmbSetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempAmbSet' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TempAmbSetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAmbEff() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TempAmbEffColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempAmbEff' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TempAmbEffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempEst() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TempEstColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempEst' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TempEstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ciclo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.CicloColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ciclo' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.CicloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AperturaMix() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.AperturaMixColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AperturaMix' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.AperturaMixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TA() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TAColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TA' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stagione() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.StagioneColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stagione' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.StagioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Potenza() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.PotenzaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Potenza' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.PotenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempoRisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TempoRiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoRisc' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TempoRiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempoSanit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TempoSanitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoSanit' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TempoSanitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flags() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.FlagsColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Flags' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.FlagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortataIst() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.PortataIstColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PortataIst' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.PortataIstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAmbSet_Z2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TempAmbSet_Z2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempAmbSet_Z2' nella tabella 'TabConsumiSlave' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TempAmbSet_Z2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAmbEff_Z2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.TempAmbEff_Z2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempAmbEff_Z2' nella tabella 'TabConsumiSlave' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.TempAmbEff_Z2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ciclo_Z2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumiSlave.Ciclo_Z2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ciclo_Z2' nella tabella 'TabConsumiSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumiSlave.Ciclo_Z2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
