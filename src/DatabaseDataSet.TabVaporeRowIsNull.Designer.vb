Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabVaporeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P52() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P52Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P52' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P53() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P53Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P53' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P54() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P54Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P54' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P55() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P55Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P55' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P56() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P56Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P56' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P56Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P57() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P57Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P57' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P57Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P58() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P58Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P58' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P58Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P59() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P59Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P59' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P59Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P60() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabVapore.P60Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'P60' nella tabella 'TabVapore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabVapore.P60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabVapore.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabVapore.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricolaNull() As Boolean
            Return Me.IsNull(Me.tableTabVapore.MatricolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricolaNull()
            Me(Me.tableTabVapore.MatricolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreConfigNull() As Boolean
            Return Me.IsNull(Me.tableTabVapore.ContatoreConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreConfigNull()
            Me(Me.tableTabVapore.ContatoreConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRevFWNull() As Boolean
            Return Me.IsNull(Me.tableTabVapore.RevFWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRevFWNull()
            Me(Me.tableTabVapore.RevFWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabVapore.LocazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocazioneNull()
            Me(Me.tableTabVapore.LocazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP01Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP01Null()
            Me(Me.tableTabVapore.P01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP02Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP02Null()
            Me(Me.tableTabVapore.P02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP03Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP03Null()
            Me(Me.tableTabVapore.P03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP04Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP04Null()
            Me(Me.tableTabVapore.P04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP05Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP05Null()
            Me(Me.tableTabVapore.P05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP06Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP06Null()
            Me(Me.tableTabVapore.P06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP07Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP07Null()
            Me(Me.tableTabVapore.P07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP08Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP08Null()
            Me(Me.tableTabVapore.P08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP09Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP09Null()
            Me(Me.tableTabVapore.P09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP10Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP10Null()
            Me(Me.tableTabVapore.P10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP11Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP11Null()
            Me(Me.tableTabVapore.P11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP12Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP12Null()
            Me(Me.tableTabVapore.P12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP13Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP13Null()
            Me(Me.tableTabVapore.P13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP14Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP14Null()
            Me(Me.tableTabVapore.P14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP15Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP15Null()
            Me(Me.tableTabVapore.P15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP16Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP16Null()
            Me(Me.tableTabVapore.P16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP17Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP17Null()
            Me(Me.tableTabVapore.P17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP18Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP18Null()
            Me(Me.tableTabVapore.P18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP19Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP19Null()
            Me(Me.tableTabVapore.P19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP20Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP20Null()
            Me(Me.tableTabVapore.P20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP21Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP21Null()
            Me(Me.tableTabVapore.P21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP22Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP22Null()
            Me(Me.tableTabVapore.P22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP23Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP23Null()
            Me(Me.tableTabVapore.P23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP24Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP24Null()
            Me(Me.tableTabVapore.P24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP25Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP25Null()
            Me(Me.tableTabVapore.P25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP26Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP26Null()
            Me(Me.tableTabVapore.P26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP27Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP27Null()
            Me(Me.tableTabVapore.P27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP28Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP28Null()
            Me(Me.tableTabVapore.P28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP29Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP29Null()
            Me(Me.tableTabVapore.P29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP30Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP30Null()
            Me(Me.tableTabVapore.P30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP31Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP31Null()
            Me(Me.tableTabVapore.P31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP32Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P32Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP32Null()
            Me(Me.tableTabVapore.P32Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP33Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP33Null()
            Me(Me.tableTabVapore.P33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP34Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP34Null()
            Me(Me.tableTabVapore.P34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP35Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P35Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP35Null()
            Me(Me.tableTabVapore.P35Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP36Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P36Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP36Null()
            Me(Me.tableTabVapore.P36Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP37Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P37Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP37Null()
            Me(Me.tableTabVapore.P37Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP38Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P38Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP38Null()
            Me(Me.tableTabVapore.P38Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP39Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P39Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP39Null()
            Me(Me.tableTabVapore.P39Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP40Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP40Null()
            Me(Me.tableTabVapore.P40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP41Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP41Null()
            Me(Me.tableTabVapore.P41Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP42Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP42Null()
            Me(Me.tableTabVapore.P42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP43Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P43Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP43Null()
            Me(Me.tableTabVapore.P43Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP44Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P44Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP44Null()
            Me(Me.tableTabVapore.P44Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP45Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P45Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP45Null()
            Me(Me.tableTabVapore.P45Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP46Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P46Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP46Null()
            Me(Me.tableTabVapore.P46Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP47Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P47Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP47Null()
            Me(Me.tableTabVapore.P47Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP48Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P48Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP48Null()
            Me(Me.tableTabVapore.P48Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP49Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P49Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP49Null()
            Me(Me.tableTabVapore.P49Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP50Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP50Null()
            Me(Me.tableTabVapore.P50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP51Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P51Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP51Null()
            Me(Me.tableTabVapore.P51Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP52Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P52Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP52Null()
            Me(Me.tableTabVapore.P52Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP53Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P53Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP53Null()
            Me(Me.tableTabVapore.P53Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP54Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P54Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP54Null()
            Me(Me.tableTabVapore.P54Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP55Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P55Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP55Null()
            Me(Me.tableTabVapore.P55Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP56Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P56Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP56Null()
            Me(Me.tableTabVapore.P56Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP57Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P57Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP57Null()
            Me(Me.tableTabVapore.P57Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP58Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P58Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP58Null()
            Me(Me.tableTabVapore.P58Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP59Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P59Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP59Null()
            Me(Me.tableTabVapore.P59Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP60Null() As Boolean
            Return Me.IsNull(Me.tableTabVapore.P60Column)
        End Function
        
    End Class
    
End Class
