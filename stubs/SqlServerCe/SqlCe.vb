' Stand-in for System.Data.SqlServerCe (SQL Server Compact, a native Windows engine that no
' registry serves for Linux). Only the types and members lorvaDex calls, each handing the work on
' to SQLite through Mono.Data.Sqlite: a .sdf file here is a SQLite database file.
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Enum VerifyOption
        [Default] = 0
        Enhanced = 1
    End Enum

    Public Enum RepairOption
        DeleteCorruptedRows = 0
        RecoverCorruptedRows = 1
        RecoverAllPossibleRows = 2
        RecoverAllOrFail = 3
    End Enum

    Public Class SqlCeException
        Inherits DbException

        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
            Me.Source = "SQL Server Compact ADO.NET Data Provider"
        End Sub

        Friend Shared Function Wrap(ex As Exception) As Exception
            If TypeOf ex Is SqliteException Then Return New SqlCeException(ex.Message, ex)
            Return ex
        End Function
    End Class

    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        ' Returned exactly as set; the SQLite options live only in the inner connection string.
        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                If Inner IsNot Nothing AndAlso Inner.State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is open.")
                _connectionString = If(value, "")
            End Set
        End Property

        ' The file named by "Data Source=", read from the connection string, open or not.
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New DbConnectionStringBuilder()
                Try
                    b.ConnectionString = _connectionString
                Catch
                    Return ""
                End Try
                Dim v As Object = Nothing
                If b.TryGetValue("Data Source", v) Then Return CStr(v)
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' A fixed string here, whatever file is open, whereas SQL Server Compact reports
                ' the version of the engine that serves the connection.
                Return "4.0"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        ' Like SQL Server Compact, a missing file is an error, never a new empty database.
        Public Overrides Sub Open()
            Dim path As String = DataSource.Replace("\", "/")
            If path = "" Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            Dim b As New SqliteConnectionStringBuilder()
            b.DataSource = path
            b.FailIfMissing = True
            b.Pooling = False
            Inner = New SqliteConnection(b.ConnectionString)
            Try
                Inner.Open()
            Catch ex As Exception
                Inner.Dispose()
                Inner = Nothing
                ' Any failure to open lands here, such as a locked file or one that is not a
                ' SQLite database, and every such failure gets this "cannot be found" message,
                ' whereas SQL Server Compact raises a different error for each cause.
                Throw New SqlCeException("The database file cannot be found. Check the path to the database. [ Data Source = " & DataSource & " ]", ex)
            End Try
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then
                Inner.Close()
                Inner.Dispose()
                Inner = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            ' The requested isolationLevel is ignored, so SQLite's default applies, whereas SQL
            ' Server Compact honors ReadCommitted, RepeatableRead and Serializable.
            Return New SqlCeTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class SqlCeTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As SqlCeConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(connection As SqlCeConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Private _sqlDbType As SqlDbType = SqlDbType.NVarChar

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The precision and scale are dropped here, whereas the real constructor stores them on
        ''' the parameter.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            Me.SqlDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Property SqlDbType As SqlDbType
            Get
                Return _sqlDbType
            End Get
            Set(value As SqlDbType)
                _sqlDbType = value
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Select Case _sqlDbType
                    Case SqlDbType.SmallInt : Return DbType.Int16
                    Case SqlDbType.BigInt : Return DbType.Int64
                    Case SqlDbType.Int : Return DbType.Int32
                    Case SqlDbType.TinyInt : Return DbType.Byte
                    Case SqlDbType.Real : Return DbType.Single
                    Case SqlDbType.Float : Return DbType.Double
                    Case SqlDbType.Bit : Return DbType.Boolean
                    Case SqlDbType.DateTime : Return DbType.DateTime
                    Case SqlDbType.Image, SqlDbType.VarBinary : Return DbType.Binary
                    ' SQL types without a case here fall to String, for example Decimal, Money and
                    ' UniqueIdentifier, whereas SQL Server Compact maps them to DbType.Decimal,
                    ' DbType.Currency and DbType.Guid.
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(value As DbType)
                Select Case value
                    Case DbType.Int16 : _sqlDbType = SqlDbType.SmallInt
                    Case DbType.Int64 : _sqlDbType = SqlDbType.BigInt
                    Case DbType.Int32 : _sqlDbType = SqlDbType.Int
                    Case DbType.Byte : _sqlDbType = SqlDbType.TinyInt
                    Case DbType.Single : _sqlDbType = SqlDbType.Real
                    Case DbType.Double : _sqlDbType = SqlDbType.Float
                    Case DbType.Boolean : _sqlDbType = SqlDbType.Bit
                    Case DbType.DateTime, DbType.Date : _sqlDbType = SqlDbType.DateTime
                    Case DbType.Binary : _sqlDbType = SqlDbType.VarBinary
                    ' Likewise DbType.Decimal and DbType.Guid become NVarChar here instead of
                    ' Decimal and UniqueIdentifier.
                    Case Else : _sqlDbType = SqlDbType.NVarChar
                End Select
            End Set
        End Property

        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            _sqlDbType = SqlDbType.NVarChar
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _list As New List(Of SqlCeParameter)

        Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
            _list.Add(value)
            Return value
        End Function

        Public Overrides Function Add(value As Object) As Integer
            _list.Add(DirectCast(value, SqlCeParameter))
            Return _list.Count - 1
        End Function

        Default Public Shadows Property Item(index As Integer) As SqlCeParameter
            Get
                Return _list(index)
            End Get
            Set(value As SqlCeParameter)
                _list(index) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _list
            End Get
        End Property

        Public Overrides Sub AddRange(values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _list.Clear()
        End Sub

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            DirectCast(_list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Sub Insert(index As Integer, value As Object)
            _list.Insert(index, DirectCast(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _list.Remove(DirectCast(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _list.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _list.RemoveAt(IndexOf(parameterName))
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _list.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _list.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _list.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _list.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _list(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _list(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _list(index) = DirectCast(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _list(IndexOf(parameterName)) = DirectCast(value, SqlCeParameter)
        End Sub
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand

        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction
        Private ReadOnly _parameters As New SqlCeParameterCollection()

        Public Sub New()
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(value As SqlCeConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = DirectCast(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return _transaction
            End Get
            Set(value As SqlCeTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = DirectCast(value, SqlCeTransaction)
            End Set
        End Property

        ' The SQLite command that does the work, with this command's text and parameter values.
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.Inner Is Nothing Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            Dim c As New SqliteCommand(CommandText, _connection.Inner)
            If _transaction IsNot Nothing Then c.Transaction = _transaction.Inner
            For Each p As SqlCeParameter In _parameters
                Dim sp As SqliteParameter = c.CreateParameter()
                sp.ParameterName = p.ParameterName
                sp.DbType = p.DbType
                sp.Value = If(p.Value Is Nothing, DBNull.Value, p.Value)
                c.Parameters.Add(sp)
            Next
            Return c
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Try
                Using c = ToSqlite()
                    Return c.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw SqlCeException.Wrap(ex)
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Try
                Using c = ToSqlite()
                    Return c.ExecuteScalar()
                End Using
            Catch ex As SqliteException
                Throw SqlCeException.Wrap(ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Try
                Return ToSqlite().ExecuteReader(behavior)
            Catch ex As SqliteException
                Throw SqlCeException.Wrap(ex)
            End Try
        End Function

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing here, whereas SQL Server Compact prepares the statement on the open
        ''' connection.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Event RowUpdating As EventHandler(Of RowUpdatingEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As SqlCeConnection)
            Me.SelectCommand = New SqlCeCommand() With {.CommandText = selectCommandText, .Connection = selectConnection}
        End Sub

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return DirectCast(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return DirectCast(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        Protected Overrides Sub OnRowUpdating(value As RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, value)
        End Sub
    End Class

    ' Once made for an adapter, supplies its missing INSERT/UPDATE/DELETE commands at Update time.
    Public Class SqlCeCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New(adapter As SqlCeDataAdapter)
            QuotePrefix = "["
            QuoteSuffix = "]"
            DataAdapter = adapter
        End Sub

        Public Shadows Function GetUpdateCommand() As SqlCeCommand
            Return DirectCast(MyBase.GetUpdateCommand(), SqlCeCommand)
        End Function

        ''' <summary>
        ''' An empty body here, so parameters for generated commands keep the NVarChar default,
        ''' whereas the real builder sets each parameter's SQL type from the schema row.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(parameter As DbParameter, row As DataRow, statementType As StatementType, whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "@p" & parameterOrdinal
        End Function

        Protected Overrides Function GetParameterName(parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "@p" & parameterOrdinal
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(adapter As DbDataAdapter)
            Dim a = DirectCast(adapter, SqlCeDataAdapter)
            ' Called with the old adapter while it is still set (to detach), then with the new one (to attach).
            If a Is DataAdapter Then
                RemoveHandler a.RowUpdating, AddressOf OnRowUpdating
            Else
                AddHandler a.RowUpdating, AddressOf OnRowUpdating
            End If
        End Sub

        Private Sub OnRowUpdating(sender As Object, e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub
    End Class

    ' Verify, Repair and Compact of a database file, as SQLite's integrity check, REINDEX (which
    ' rebuilds the damaged indexes from the table rows) and VACUUM.
    Public Class SqlCeEngine
        Implements IDisposable

        Private ReadOnly _connectionString As String

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Private Function Run(sql As String, connectionString As String) As Object
            Using c As New SqlCeConnection(connectionString)
                c.Open()
                Using cmd As New SqlCeCommand() With {.Connection = c, .CommandText = sql}
                    Return cmd.ExecuteScalar()
                End Using
            End Using
        End Function

        ''' <summary>
        ''' option1 is ignored, so Default and Enhanced run the same SQLite integrity check, whereas
        ''' in SQL Server Compact Enhanced adds a checksum check.
        ''' </summary>
        Public Function Verify(option1 As VerifyOption) As Boolean
            Return String.Equals(CStr(Run("PRAGMA integrity_check", _connectionString)), "ok", StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>
        ''' options are ignored, and REINDEX runs in place on the file that connectionString names,
        ''' or on this engine's file when it is Nothing. In SQL Server Compact, connectionString
        ''' names where the repaired database goes, and options decide which damaged rows are kept.
        ''' </summary>
        Public Sub Repair(connectionString As String, options As RepairOption)
            Run("REINDEX", If(connectionString, _connectionString))
        End Sub

        ''' <summary>
        ''' VACUUM runs in place on the file that connectionString names, or on this engine's file
        ''' when it is Nothing. In SQL Server Compact, connectionString names a new file that
        ''' receives the compacted copy.
        ''' </summary>
        Public Sub Compact(connectionString As String)
            Run("VACUUM", If(connectionString, _connectionString))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
