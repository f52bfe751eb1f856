Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabVaporeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P05() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P05' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P06() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P06' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P07() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P07' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P08() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P08' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P09() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P09' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P10' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P11' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P12() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P12' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P13() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P13' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P14() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P14' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P15() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P15' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P16() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P16' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P17() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P17' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P18() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P18' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P19() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P19' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P20() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P20' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P21() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P21' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P22() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P22' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P23() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P23' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P24() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P24' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P25() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P25' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P26() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P26' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P27() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P27' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P28() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P28' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P29() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P29' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P30() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P30' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P31() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P31' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P32() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P32' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P33() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P33' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P34() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P34' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P35() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P35Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P35' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P36() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P36' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P37() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P37Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P37' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P38() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P38Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P38' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P39() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P39Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P39' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P40() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P40' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P41() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P41' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P42() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P42' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P43() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P43' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P44() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P44' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P45() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P45' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P46() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P46Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P46' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P47() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P47Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P47' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P48() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P48Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P48' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P49() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P49Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P49' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P50() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P50' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P51() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P51Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P51' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P51Column) = value
            End Set
        End Property
        
    End Class
    
End Class
