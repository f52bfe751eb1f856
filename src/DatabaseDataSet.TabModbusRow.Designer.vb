Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabUsciteGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OutPropBririzo_OutMaxNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_OutMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OutPropBririzo_OutMaxNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_OutPropBririzo_OutMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_GenNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_GenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_GenNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_GenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Gen_Isteresi_Tempo_AttivazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_Gen_Isteresi_Tempo_AttivazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Gen_Isteresi_Tempo_AttivazioneNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_Gen_Isteresi_Tempo_AttivazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Gen_Isteresi_Tempo_DisattivazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_Gen_Isteresi_Tempo_DisattivazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Gen_Isteresi_Tempo_DisattivazioneNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_Gen_Isteresi_Tempo_DisattivazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ValvMix_IndSondaRifNull() As Boolean
            Return Me.IsNull(Me.tableTabUsciteGestioneImpianto.C_ValvMix_IndSondaRifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ValvMix_IndSondaRifNull()
            Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_IndSondaRifColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabAccentratoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabAccentratore As TabAccentratoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabAccentratore = CType(Me.Table,TabAccentratoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ind1() As Short
            Get
                Return CType(Me(Me.tableTabAccentratore.Ind1Column),Short)
            End Get
            Set
                Me(Me.tableTabAccentratore.Ind1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MatricolaAccentratore() As String
            Get
                Return CType(Me(Me.tableTabAccentratore.MatricolaAccentratoreColumn),String)
            End Get
            Set
                Me(Me.tableTabAccentratore.MatricolaAccentratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MatricolaContatore() As String
            Get
                Return CType(Me(Me.tableTabAccentratore.MatricolaContatoreColumn),String)
            End Get
            Set
                Me(Me.tableTabAccentratore.MatricolaContatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ind2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabAccentratore.Ind2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ind2' nella tabella 'TabAccentratore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabAccentratore.Ind2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInd2Null() As Boolean
            Return Me.IsNull(Me.tableTabAccentratore.Ind2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInd2Null()
            Me(Me.tableTabAccentratore.Ind2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabModbusRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabModbus As TabModbusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabModbus = CType(Me.Table,TabModbusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabModbus.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabModbus' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabModbus.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave() As Byte
            Get
                Return CType(Me(Me.tableTabModbus.IndSlaveColumn),Byte)
            End Get
            Set
                Me(Me.tableTabModbus.IndSlaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabModbus.MatricolaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola' nella tabella 'TabModbus' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabModbus.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabModbus.TipoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'TabModbus' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabModbus.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Blocco() As Byte
            Get
                Return CType(Me(Me.tableTabModbus.BloccoColumn),Byte)
            End Get
            Set
                Me(Me.tableTabModbus.BloccoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parametro() As Byte
            Get
                Return CType(Me(Me.tableTabModbus.ParametroColumn),Byte)
            End Get
            Set
                Me(Me.tableTabModbus.ParametroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndVariabile() As String
            Get
                If Me.IsIndVariabileNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabModbus.IndVariabileColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabModbus.IndVariabileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Min() As String
            Get
                If Me.IsMinNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabModbus.MinColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabModbus.MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max() As String
            Get
                If Me.IsMaxNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabModbus.MaxColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabModbus.MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valore() As String
            Get
                If Me.IsValoreNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabModbus.ValoreColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabModbus.ValoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                If Me.IsNoteNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabModbus.NoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabModbus.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Formato() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabModbus.FormatoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Formato' nella tabella 'TabModbus' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabModbus.FormatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allarme() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabModbus.AllarmeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Allarme' nella tabella 'TabModbus' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabModbus.AllarmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moltiplicatore() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabModbus.MoltiplicatoreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Moltiplicatore' nella tabella 'TabModbus' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabModbus.MoltiplicatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Decimali() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabModbus.DecimaliColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Decimali' nella tabella 'TabModbus' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabModbus.DecimaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTabModbus.ROColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RO' nella tabella 'TabModbus' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabModbus.ROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabModbus.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabModbus.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoNull()
            Me(Me.tableTabModbus.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndVariabileNull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.IndVariabileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndVariabileNull()
            Me(Me.tableTabModbus.IndVariabileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinNull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.MinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinNull()
            Me(Me.tableTabModbus.MinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxNull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.MaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxNull()
            Me(Me.tableTabModbus.MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValoreNull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.ValoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValoreNull()
            Me(Me.tableTabModbus.ValoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableTabModbus.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormatoNull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.FormatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormatoNull()
            Me(Me.tableTabModbus.FormatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllarmeNull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.AllarmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllarmeNull()
            Me(Me.tableTabModbus.AllarmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoltiplicatoreNull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.MoltiplicatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoltiplicatoreNull()
            Me(Me.tableTabModbus.MoltiplicatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecimaliNull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.DecimaliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecimaliNull()
            Me(Me.tableTabModbus.DecimaliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRONull() As Boolean
            Return Me.IsNull(Me.tableTabModbus.ROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRONull()
            Me(Me.tableTabModbus.ROColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabModbusSlaveRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabModbusSlave As TabModbusSlaveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabModbusSlave = CType(Me.Table,TabModbusSlaveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabModbusSlave.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabModbusSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabModbusSlave.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Byte
            Get
                Return CType(Me(Me.tableTabModbusSlave.IDColumn),Byte)
            End Get
            Set
                Me(Me.tableTabModbusSlave.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndModbus() As Short
            Get
                Return CType(Me(Me.tableTabModbusSlave.IndModbusColumn),Short)
            End Get
            Set
                Me(Me.tableTabModbusSlave.IndModbusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndL1() As Byte
            Get
                Return CType(Me(Me.tableTabModbusSlave.IndL1Column),Byte)
            End Get
            Set
                Me(Me.tableTabModbusSlave.IndL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndL2() As Byte
            Get
                Return CType(Me(Me.tableTabModbusSlave.IndL2Column),Byte)
            End Get
            Set
                Me(Me.tableTabModbusSlave.IndL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Blocco() As Byte
            Get
                Return CType(Me(Me.tableTabModbusSlave.BloccoColumn),Byte)
            End Get
            Set
                Me(Me.tableTabModbusSlave.BloccoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parametro() As Byte
            Get
                Return CType(Me(Me.tableTabModbusSlave.ParametroColumn),Byte)
            End Get
            Set
                Me(Me.tableTabModbusSlave.ParametroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabModbusSlave.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabModbusSlave.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabVaporeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabVapore As TabVaporeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabVapore = CType(Me.Table,TabVaporeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave1() As Short
            Get
                Return CType(Me(Me.tableTabVapore.IndSlave1Column),Short)
            End Get
            Set
                Me(Me.tableTabVapore.IndSlave1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave2() As Short
            Get
                Return CType(Me(Me.tableTabVapore.IndSlave2Column),Short)
            End Get
            Set
                Me(Me.tableTabVapore.IndSlave2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.MatricolaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreConfig() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.ContatoreConfigColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreConfig' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.ContatoreConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RevFW() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.RevFWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RevFW' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.RevFWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Locazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.LocazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Locazione' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.LocazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P01() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P01' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P02() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P02' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P03() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P03' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P04() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P04' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P04Column) = value
            End Set
        End Property
        
    End Class
    
End Class
