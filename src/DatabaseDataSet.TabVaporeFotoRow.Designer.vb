Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabVaporeFotoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabVaporeFoto = CType(Me.Table,TabVaporeFotoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave1() As Short
            Get
                Return CType(Me(Me.tableTabVaporeFoto.IndSlave1Column),Short)
            End Get
            Set
                Me(Me.tableTabVaporeFoto.IndSlave1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave2() As Short
            Get
                Return CType(Me(Me.tableTabVaporeFoto.IndSlave2Column),Short)
            End Get
            Set
                Me(Me.tableTabVaporeFoto.IndSlave2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataOra() As Date
            Get
                Return CType(Me(Me.tableTabVaporeFoto.DataOraColumn),Date)
            End Get
            Set
                Me(Me.tableTabVaporeFoto.DataOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.MatricolaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllarmiL() As Long
            Get
                Return CType(Me(Me.tableTabVaporeFoto.AllarmiLColumn),Long)
            End Get
            Set
                Me(Me.tableTabVaporeFoto.AllarmiLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllarmiM() As Long
            Get
                Return CType(Me(Me.tableTabVaporeFoto.AllarmiMColumn),Long)
            End Get
            Set
                Me(Me.tableTabVaporeFoto.AllarmiMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P01() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P01' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P02() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P02' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P03() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P03' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P04() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P04' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P05() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P05' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P06() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P06' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P07() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P07' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P08() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P08' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P09() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P09' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P10' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P11' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P12() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P12' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P13() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P13' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P14() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P14' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P15() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P15' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P16() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P16' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P17() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P17' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P18() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P18' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P19() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P19' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P20() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P20' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P21() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P21' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P22() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P22' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P23() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P23' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P24() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P24' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P25() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P25' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P26() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P26' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P27() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P27' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P28() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P28' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P29() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P29' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P30() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P30' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P31() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P31' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P32() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P32' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P33() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P33' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P34() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P34' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P35() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P35Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P35' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P36() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P36' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P37() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P37Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P37' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P38() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P38Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P38' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P39() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P39Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P39' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P40() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P40' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P40Column) = value
            End Set
        End Property
        
    End Class
    
End Class
