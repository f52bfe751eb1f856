Option Strict Off
Option Explicit On

Partial Public Class DataSetDrarador
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabAllarmiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableTabAllarmi.IDColumn),Long)
            End Get
            Set
                Me(Me.tableTabAllarmi.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTabAllarmi.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'TabAllarmi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAllarmi.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ora() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAllarmi.OraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ora' nella tabella 'TabAllarmi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAllarmi.OraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroSlave() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabAllarmi.NumeroSlaveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroSlave' nella tabella 'TabAllarmi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAllarmi.NumeroSlaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoSlave() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAllarmi.TipoSlaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoSlave' nella tabella 'TabAllarmi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAllarmi.TipoSlaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allarmi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabAllarmi.AllarmiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Allarmi' nella tabella 'TabAllarmi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAllarmi.AllarmiColumn) = value
            End Set
        End Property
        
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
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableTabAllarmi.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            Me(Me.tableTabAllarmi.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOraNull() As Boolean
            Return Me.IsNull(Me.tableTabAllarmi.OraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOraNull()
            Me(Me.tableTabAllarmi.OraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroSlaveNull() As Boolean
            Return Me.IsNull(Me.tableTabAllarmi.NumeroSlaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroSlaveNull()
            Me(Me.tableTabAllarmi.NumeroSlaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoSlaveNull() As Boolean
            Return Me.IsNull(Me.tableTabAllarmi.TipoSlaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoSlaveNull()
            Me(Me.tableTabAllarmi.TipoSlaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllarmiNull() As Boolean
            Return Me.IsNull(Me.tableTabAllarmi.AllarmiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllarmiNull()
            Me(Me.tableTabAllarmi.AllarmiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabAllarmi.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabAllarmi.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabConsumiRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabConsumi As TabConsumiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabConsumi = CType(Me.Table,TabConsumiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableTabConsumi.IDColumn),Long)
            End Get
            Set
                Me(Me.tableTabConsumi.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroSlave() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.NumeroSlaveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroSlave' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.NumeroSlaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ora() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.OraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ora' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.OraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnRisc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.EnRiscColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EnRisc' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.EnRiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnRaffr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.EnRaffrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EnRaffr' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.EnRaffrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcquaCalda() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.AcquaCaldaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AcquaCalda' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.AcquaCaldaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcquaFredda() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.AcquaFreddaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AcquaFredda' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.AcquaFreddaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcquaTrattata() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.AcquaTrattataColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AcquaTrattata' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.AcquaTrattataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeInquilino() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.NomeInquilinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeInquilino' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.NomeInquilinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allarmi() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.AllarmiColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Allarmi' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.AllarmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Locazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.LocazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Locazione' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.LocazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumSerieContatore() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.NumSerieContatoreColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumSerieContatore' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.NumSerieContatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempoValvola() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.TempoValvolaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoValvola' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.TempoValvolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempoValvolaP() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.TempoValvolaPColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoValvolaP' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.TempoValvolaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnRiscP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.EnRiscPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EnRiscP' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.EnRiscPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnRaffrP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.EnRaffrPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'EnRaffrP' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.EnRaffrPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcquaCaldaP() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.AcquaCaldaPColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AcquaCaldaP' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.AcquaCaldaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcquaFreddaP() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.AcquaFreddaPColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AcquaFreddaP' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.AcquaFreddaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcquaTrattataP() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.AcquaTrattataPColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AcquaTrattataP' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.AcquaTrattataPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatturazione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.FatturazioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatturazione' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.FatturazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.In1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In1' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.In1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.In2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In2' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.In2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In3() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.In3Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In3' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.In3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In4() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.In4Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In4' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.In4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In1P() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.In1PColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In1P' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.In1PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In2P() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.In2PColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In2P' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.In2PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In3P() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.In3PColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In3P' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.In3PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property In4P() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.In4PColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'In4P' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.In4PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeI1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.NomeI1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeI1' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.NomeI1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeI2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.NomeI2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeI2' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.NomeI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeI3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.NomeI3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeI3' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.NomeI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeI4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.NomeI4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeI4' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.NomeI4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempMandata() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabConsumi.TempMandataColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempMandata' nella tabella 'TabConsumi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabConsumi.TempMandataColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
