Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabVaporeFotoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P41() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P41' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P42() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P42' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P43() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P43' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P44() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P44' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P45() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P45' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P46() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P46Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P46' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P47() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P47Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P47' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P48() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P48Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P48' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P49() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P49Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P49' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P50() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P50' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P51() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P51Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P51' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P52() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P52Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P52' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P53() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P53Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P53' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P54() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P54Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P54' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P55() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P55Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P55' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P56() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P56Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P56' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P56Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P57() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P57Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P57' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P57Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P58() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P58Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P58' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P58Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P59() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P59Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P59' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P59Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P60() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVaporeFoto.P60Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P60' nella tabella 'TabVaporeFoto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVaporeFoto.P60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabVaporeFoto.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabVaporeFoto.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP01Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP01Null()
            Me(Me.tableTabVaporeFoto.P01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP02Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP02Null()
            Me(Me.tableTabVaporeFoto.P02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP03Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP03Null()
            Me(Me.tableTabVaporeFoto.P03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP04Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP04Null()
            Me(Me.tableTabVaporeFoto.P04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP05Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP05Null()
            Me(Me.tableTabVaporeFoto.P05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP06Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP06Null()
            Me(Me.tableTabVaporeFoto.P06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP07Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP07Null()
            Me(Me.tableTabVaporeFoto.P07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP08Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP08Null()
            Me(Me.tableTabVaporeFoto.P08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP09Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP09Null()
            Me(Me.tableTabVaporeFoto.P09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP10Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP10Null()
            Me(Me.tableTabVaporeFoto.P10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP11Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP11Null()
            Me(Me.tableTabVaporeFoto.P11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP12Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP12Null()
            Me(Me.tableTabVaporeFoto.P12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP13Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP13Null()
            Me(Me.tableTabVaporeFoto.P13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP14Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP14Null()
            Me(Me.tableTabVaporeFoto.P14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP15Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP15Null()
            Me(Me.tableTabVaporeFoto.P15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP16Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP16Null()
            Me(Me.tableTabVaporeFoto.P16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP17Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP17Null()
            Me(Me.tableTabVaporeFoto.P17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP18Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP18Null()
            Me(Me.tableTabVaporeFoto.P18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP19Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP19Null()
            Me(Me.tableTabVaporeFoto.P19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP20Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP20Null()
            Me(Me.tableTabVaporeFoto.P20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP21Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP21Null()
            Me(Me.tableTabVaporeFoto.P21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP22Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP22Null()
            Me(Me.tableTabVaporeFoto.P22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP23Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP23Null()
            Me(Me.tableTabVaporeFoto.P23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP24Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP24Null()
            Me(Me.tableTabVaporeFoto.P24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP25Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP25Null()
            Me(Me.tableTabVaporeFoto.P25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP26Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP26Null()
            Me(Me.tableTabVaporeFoto.P26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP27Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP27Null()
            Me(Me.tableTabVaporeFoto.P27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP28Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP28Null()
            Me(Me.tableTabVaporeFoto.P28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP29Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP29Null()
            Me(Me.tableTabVaporeFoto.P29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP30Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP30Null()
            Me(Me.tableTabVaporeFoto.P30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP31Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP31Null()
            Me(Me.tableTabVaporeFoto.P31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP32Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P32Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP32Null()
            Me(Me.tableTabVaporeFoto.P32Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP33Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP33Null()
            Me(Me.tableTabVaporeFoto.P33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP34Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP34Null()
            Me(Me.tableTabVaporeFoto.P34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP35Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P35Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP35Null()
            Me(Me.tableTabVaporeFoto.P35Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP36Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P36Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP36Null()
            Me(Me.tableTabVaporeFoto.P36Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP37Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P37Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP37Null()
            Me(Me.tableTabVaporeFoto.P37Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP38Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P38Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP38Null()
            Me(Me.tableTabVaporeFoto.P38Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP39Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P39Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP39Null()
            Me(Me.tableTabVaporeFoto.P39Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP40Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP40Null()
            Me(Me.tableTabVaporeFoto.P40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP41Null() As Boolean
            Return Me.IsNull(Me.tableTabVaporeFoto.P41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP41Null()
            Me(Me.tableTabVaporeFoto.P41Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
