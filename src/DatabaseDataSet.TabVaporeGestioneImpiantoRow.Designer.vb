Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabVaporeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP60Null()
            Me(Me.tableTabVapore.P60Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabVaporeGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabVaporeGestioneImpianto As TabVaporeGestioneImpiantoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabVaporeGestioneImpianto = CType(Me.Table,TabVaporeGestioneImpiantoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabVaporeGestioneImpianto' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave1() As Short
            Get
                Return CType(Me(Me.tableTabVaporeGestioneImpianto.IndSlave1Column),Short)
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.IndSlave1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave2() As Short
            Get
                Return CType(Me(Me.tableTabVaporeGestioneImpianto.IndSlave2Column),Short)
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.IndSlave2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.MatricolaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola' nella tabella 'TabVaporeGestioneImpianto' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreConfig() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.ContatoreConfigColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreConfig' nella tabella 'TabVaporeGestioneImpiant"& _ 
                            "o' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.ContatoreConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RevFW() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.RevFWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RevFW' nella tabella 'TabVaporeGestioneImpianto' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.RevFWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Locazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.LocazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Locazione' nella tabella 'TabVaporeGestioneImpianto' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.LocazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P01() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P01' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P02() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P02' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P03() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P03' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P04() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P04' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P05() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P05' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P06() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P06' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P07() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P07' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P08() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P08' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P09() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P09' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P10' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P11' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P12() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P12' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P13() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P13' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P14() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P14' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P15() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P15' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P16() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P16' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P17() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P17' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P18() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P18' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P19() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P19' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P20() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeGestioneImpianto.P20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P20' nella tabella 'TabVaporeGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeGestioneImpianto.P20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabVaporeGestioneImpianto.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabVaporeGestioneImpianto.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreConfigNull() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.ContatoreConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreConfigNull()
            Me(Me.tableTabVaporeGestioneImpianto.ContatoreConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRevFWNull() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.RevFWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRevFWNull()
            Me(Me.tableTabVaporeGestioneImpianto.RevFWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.LocazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocazioneNull()
            Me(Me.tableTabVaporeGestioneImpianto.LocazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP01Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP01Null()
            Me(Me.tableTabVaporeGestioneImpianto.P01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP02Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP02Null()
            Me(Me.tableTabVaporeGestioneImpianto.P02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP03Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP03Null()
            Me(Me.tableTabVaporeGestioneImpianto.P03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP04Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP04Null()
            Me(Me.tableTabVaporeGestioneImpianto.P04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP05Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP05Null()
            Me(Me.tableTabVaporeGestioneImpianto.P05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP06Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP06Null()
            Me(Me.tableTabVaporeGestioneImpianto.P06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP07Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP07Null()
            Me(Me.tableTabVaporeGestioneImpianto.P07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP08Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP08Null()
            Me(Me.tableTabVaporeGestioneImpianto.P08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP09Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP09Null()
            Me(Me.tableTabVaporeGestioneImpianto.P09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP10Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP10Null()
            Me(Me.tableTabVaporeGestioneImpianto.P10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP11Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP11Null()
            Me(Me.tableTabVaporeGestioneImpianto.P11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP12Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP12Null()
            Me(Me.tableTabVaporeGestioneImpianto.P12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP13Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP13Null()
            Me(Me.tableTabVaporeGestioneImpianto.P13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP14Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP14Null()
            Me(Me.tableTabVaporeGestioneImpianto.P14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP15Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP15Null()
            Me(Me.tableTabVaporeGestioneImpianto.P15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP16Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP16Null()
            Me(Me.tableTabVaporeGestioneImpianto.P16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP17Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP17Null()
            Me(Me.tableTabVaporeGestioneImpianto.P17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP18Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP18Null()
            Me(Me.tableTabVaporeGestioneImpianto.P18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP19Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP19Null()
            Me(Me.tableTabVaporeGestioneImpianto.P19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP20Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeGestioneImpianto.P20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP20Null()
            Me(Me.tableTabVaporeGestioneImpianto.P20Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabVaporeFotoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabVaporeFoto As TabVaporeFotoDataTable
        
    End Class
    
End Class
