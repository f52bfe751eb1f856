Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabMasterBririzoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Return CType(Me(Me.tableTabMasterBririzo.IDMasterColumn),String)
            End Get
            Set
                Me(Me.tableTabMasterBririzo.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SondaExt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.SondaExtColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SondaExt' nella tabella 'TabMasterBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.SondaExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IO() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.IOColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IO' nella tabella 'TabMasterBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.IOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMSKronos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.SMSKronosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SMSKronos' nella tabella 'TabMasterBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.SMSKronosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stagione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.StagioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stagione' nella tabella 'TabMasterBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.StagioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataInizioEstate() As String
            Get
                If Me.IsDataInizioEstateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabMasterBririzo.DataInizioEstateColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabMasterBririzo.DataInizioEstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataFineEstate() As String
            Get
                If Me.IsDataFineEstateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabMasterBririzo.DataFineEstateColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabMasterBririzo.DataFineEstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataInizioInverno() As String
            Get
                If Me.IsDataInizioInvernoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabMasterBririzo.DataInizioInvernoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabMasterBririzo.DataInizioInvernoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataFineInverno() As String
            Get
                If Me.IsDataFineInvernoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabMasterBririzo.DataFineInvernoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabMasterBririzo.DataFineInvernoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumLitri1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.NumLitri1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumLitri1' nella tabella 'TabMasterBririzo' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.NumLitri1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumLitri2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.NumLitri2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumLitri2' nella tabella 'TabMasterBririzo' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.NumLitri2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumLitri3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.NumLitri3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumLitri3' nella tabella 'TabMasterBririzo' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.NumLitri3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumLitri4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.NumLitri4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumLitri4' nella tabella 'TabMasterBririzo' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.NumLitri4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn1() As String
            Get
                If Me.IsNomeIn1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabMasterBririzo.NomeIn1Column),String)
                End If
            End Get
            Set
                Me(Me.tableTabMasterBririzo.NomeIn1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn2() As String
            Get
                If Me.IsNomeIn2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabMasterBririzo.NomeIn2Column),String)
                End If
            End Get
            Set
                Me(Me.tableTabMasterBririzo.NomeIn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn3() As String
            Get
                If Me.IsNomeIn3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabMasterBririzo.NomeIn3Column),String)
                End If
            End Get
            Set
                Me(Me.tableTabMasterBririzo.NomeIn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn4() As String
            Get
                If Me.IsNomeIn4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabMasterBririzo.NomeIn4Column),String)
                End If
            End Get
            Set
                Me(Me.tableTabMasterBririzo.NomeIn4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreConfig() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.ContatoreConfigColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreConfig' nella tabella 'TabMasterBririzo' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.ContatoreConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.OffsetTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetTemp' nella tabella 'TabMasterBririzo' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.OffsetTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PotereCalorifico() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.PotereCalorificoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PotereCalorifico' nella tabella 'TabMasterBririzo' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.PotereCalorificoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rendimento() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.RendimentoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rendimento' nella tabella 'TabMasterBririzo' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.RendimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaudRate() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.BaudRateColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BaudRate' nella tabella 'TabMasterBririzo' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.BaudRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RS485() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.RS485Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RS485' nella tabella 'TabMasterBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.RS485Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndModbusSlave() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabMasterBririzo.IndModbusSlaveColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndModbusSlave' nella tabella 'TabMasterBririzo' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMasterBririzo.IndModbusSlaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSondaExtNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.SondaExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSondaExtNull()
            Me(Me.tableTabMasterBririzo.SondaExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIONull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.IOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIONull()
            Me(Me.tableTabMasterBririzo.IOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMSKronosNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.SMSKronosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMSKronosNull()
            Me(Me.tableTabMasterBririzo.SMSKronosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStagioneNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.StagioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStagioneNull()
            Me(Me.tableTabMasterBririzo.StagioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataInizioEstateNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.DataInizioEstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataInizioEstateNull()
            Me(Me.tableTabMasterBririzo.DataInizioEstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataFineEstateNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.DataFineEstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataFineEstateNull()
            Me(Me.tableTabMasterBririzo.DataFineEstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataInizioInvernoNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.DataInizioInvernoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataInizioInvernoNull()
            Me(Me.tableTabMasterBririzo.DataInizioInvernoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataFineInvernoNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.DataFineInvernoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataFineInvernoNull()
            Me(Me.tableTabMasterBririzo.DataFineInvernoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumLitri1Null() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.NumLitri1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumLitri1Null()
            Me(Me.tableTabMasterBririzo.NumLitri1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumLitri2Null() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.NumLitri2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumLitri2Null()
            Me(Me.tableTabMasterBririzo.NumLitri2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumLitri3Null() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.NumLitri3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumLitri3Null()
            Me(Me.tableTabMasterBririzo.NumLitri3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumLitri4Null() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.NumLitri4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumLitri4Null()
            Me(Me.tableTabMasterBririzo.NumLitri4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn1Null() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.NomeIn1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn1Null()
            Me(Me.tableTabMasterBririzo.NomeIn1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn2Null() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.NomeIn2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn2Null()
            Me(Me.tableTabMasterBririzo.NomeIn2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn3Null() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.NomeIn3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn3Null()
            Me(Me.tableTabMasterBririzo.NomeIn3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeIn4Null() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.NomeIn4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeIn4Null()
            Me(Me.tableTabMasterBririzo.NomeIn4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContatoreConfigNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.ContatoreConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContatoreConfigNull()
            Me(Me.tableTabMasterBririzo.ContatoreConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetTempNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.OffsetTempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetTempNull()
            Me(Me.tableTabMasterBririzo.OffsetTempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPotereCalorificoNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.PotereCalorificoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPotereCalorificoNull()
            Me(Me.tableTabMasterBririzo.PotereCalorificoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRendimentoNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.RendimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRendimentoNull()
            Me(Me.tableTabMasterBririzo.RendimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaudRateNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.BaudRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBaudRateNull()
            Me(Me.tableTabMasterBririzo.BaudRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRS485Null() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.RS485Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRS485Null()
            Me(Me.tableTabMasterBririzo.RS485Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndModbusSlaveNull() As Boolean
            Return Me.IsNull(Me.tableTabMasterBririzo.IndModbusSlaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndModbusSlaveNull()
            Me(Me.tableTabMasterBririzo.IndModbusSlaveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabSlaveRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabSlave As TabSlaveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabSlave = CType(Me.Table,TabSlaveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                If Me.IsIDMasterNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabSlave.IDMasterColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabSlave.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave1() As Short
            Get
                Return CType(Me(Me.tableTabSlave.IndSlave1Column),Short)
            End Get
            Set
                Me(Me.tableTabSlave.IndSlave1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave2() As Short
            Get
                Return CType(Me(Me.tableTabSlave.IndSlave2Column),Short)
            End Get
            Set
                Me(Me.tableTabSlave.IndSlave2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.TipoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                Return CType(Me(Me.tableTabSlave.MatricolaColumn),String)
            End Get
            Set
                Me(Me.tableTabSlave.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.LocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Loc' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.LocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inq() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.InqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Inq' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.InqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlave.SMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SMS' nella tabella 'TabSlave' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlave.SMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabSlave.IDMasterColumn) = Global.System.Convert.DBNull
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
        Public Function IsLocNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.LocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocNull()
            Me(Me.tableTabSlave.LocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInqNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.InqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInqNull()
            Me(Me.tableTabSlave.InqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMSNull() As Boolean
            Return Me.IsNull(Me.tableTabSlave.SMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMSNull()
            Me(Me.tableTabSlave.SMSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
