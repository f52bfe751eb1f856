Option Strict Off
Option Explicit On

Partial Public Class DataSetDrarador
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TabSlaveRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.FlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Flag' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurvaClima() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.CurvaClimaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CurvaClima' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.CurvaClimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TminRaffr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.TminRaffrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TminRaffr' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.TminRaffrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TmaxRaffr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.TmaxRaffrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TmaxRaffr' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.TmaxRaffrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetMandRaffr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.SetMandRaffrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SetMandRaffr' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.SetMandRaffrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumSerieCont2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.NumSerieCont2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumSerieCont2' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.NumSerieCont2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contatore() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.ContatoreColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contatore' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.ContatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabSlave.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableTabSlave.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFWslaveNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.FWslaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFWslaveNull()
            Me(Me.tableTabSlave.FWslaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFWcronobusNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.FWcronobusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFWcronobusNull()
            Me(Me.tableTabSlave.FWcronobusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataInstContNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.DataInstContColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataInstContNull()
            Me(Me.tableTabSlave.DataInstContColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSerieContNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.NumSerieContColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSerieContNull()
            Me(Me.tableTabSlave.NumSerieContColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.LocazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocazioneNull()
            Me(Me.tableTabSlave.LocazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpostazCronobusNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.ImpostazCronobusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpostazCronobusNull()
            Me(Me.tableTabSlave.ImpostazCronobusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMSNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.SMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMSNull()
            Me(Me.tableTabSlave.SMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeInquilinoNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.NomeInquilinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeInquilinoNull()
            Me(Me.tableTabSlave.NomeInquilinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableTabSlave.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumLitriAcquaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.NumLitriAcquaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumLitriAcquaNull()
            Me(Me.tableTabSlave.NumLitriAcquaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpostazioniClimaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.ImpostazioniClimaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpostazioniClimaNull()
            Me(Me.tableTabSlave.ImpostazioniClimaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTminNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.TminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTminNull()
            Me(Me.tableTabSlave.TminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmaxNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.TmaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmaxNull()
            Me(Me.tableTabSlave.TmaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetMandRiscNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.SetMandRiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetMandRiscNull()
            Me(Me.tableTabSlave.SetMandRiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetSanitarioNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.SetSanitarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetSanitarioNull()
            Me(Me.tableTabSlave.SetSanitarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoClimaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.TipoClimaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoClimaNull()
            Me(Me.tableTabSlave.TipoClimaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabSlave.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinguaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.LinguaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinguaNull()
            Me(Me.tableTabSlave.LinguaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagNull()
            Me(Me.tableTabSlave.FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurvaClimaNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.CurvaClimaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurvaClimaNull()
            Me(Me.tableTabSlave.CurvaClimaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTminRaffrNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.TminRaffrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTminRaffrNull()
            Me(Me.tableTabSlave.TminRaffrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmaxRaffrNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.TmaxRaffrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmaxRaffrNull()
            Me(Me.tableTabSlave.TmaxRaffrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetMandRaffrNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.SetMandRaffrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetMandRaffrNull()
            Me(Me.tableTabSlave.SetMandRaffrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSerieCont2Null() As Boolean
            Return Me.IsNull(Me.tableTabSlave.NumSerieCont2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSerieCont2Null()
            Me(Me.tableTabSlave.NumSerieCont2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.ContatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreNull()
            Me(Me.tableTabSlave.ContatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabAllarmiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TabAllarmiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TabAllarmiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TabAllarmiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabConsumiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TabConsumiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TabConsumiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TabConsumiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabInstallazioneRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TabInstallazioneRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TabInstallazioneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TabInstallazioneRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabMasterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TabMasterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TabMasterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TabMasterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabSlaveRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TabSlaveRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TabSlaveRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TabSlaveRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub TabAllarmiRowChangeEventHandler(ByVal sender As Object, ByVal e As TabAllarmiRowChangeEvent)
    
    Public Delegate Sub TabConsumiRowChangeEventHandler(ByVal sender As Object, ByVal e As TabConsumiRowChangeEvent)
    
    Public Delegate Sub TabInstallazioneRowChangeEventHandler(ByVal sender As Object, ByVal e As TabInstallazioneRowChangeEvent)
    
    Public Delegate Sub TabMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As TabMasterRowChangeEvent)
    
    Public Delegate Sub TabSlaveRowChangeEventHandler(ByVal sender As Object, ByVal e As TabSlaveRowChangeEvent)
    
End Class
