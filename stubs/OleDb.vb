' Stand-in for the Access OLE DB provider (System.Data.OleDb), which Mono does not implement and whose
' database engine can't be had here. It keeps the Access connection string, opens the file that its
' Data Source names as an SQLite database, and hands each statement, as the program wrote it, to
' SQLite through Mono.Data.Sqlite. Only the members that the program calls are here.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Double] = 5
        [Date] = 7
        [Integer] = 3
        WChar = 130
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        ''' <summary>
        ''' The file that Data Source names: |DataDirectory| is the AppDomain's DataDirectory, else the
        ''' program's folder, and a backslash is a path separator.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = _connectionString
                Dim dataDirectory As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
                If dataDirectory Is Nothing Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
                Return CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory.TrimEnd("/"c, "\"c)).Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        ''' <summary>
        ''' Like Access, a missing database file is an error rather than a new empty database.
        ''' </summary>
        Public Overrides Sub Open()
            ' A new SQLite connection is made on every call, so opening a connection that is
            ' already open replaces the inner connection without closing it, whereas the real
            ' OleDbConnection throws InvalidOperationException.
            Inner = New SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True")
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
            Inner = Nothing
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The isolationLevel argument is ignored and SQLite's default level is used, whereas
            ' the real class passes the requested level to the provider.
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Public Overrides ReadOnly Property Database() As String
            Get
                ' Database and ServerVersion always throw here; the real OleDbConnection returns
                ' the provider's values for these on an open connection.
                Throw New NotSupportedException()
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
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

    Public Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String
        Public Overrides Property CommandTimeout() As Integer
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.Both

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        ''' <summary>
        ''' The same statement for SQLite, its ? markers bound by position in the order of Parameters.
        ''' </summary>
        Private Function ToSqlite() As SqliteCommand
            ' Only each parameter's Value reaches SQLite. OleDbType, Size, Direction and
            ' ParameterName are dropped, and so are CommandTimeout and CommandType, whereas the
            ' real provider converts each value to its OleDbType.
            Dim command As New SqliteCommand(CommandText, _connection.Inner)
            If _transaction IsNot Nothing Then command.Transaction = _transaction.Inner
            For Each parameter As OleDbParameter In _parameters
                command.Parameters.Add(New SqliteParameter() With {.Value = If(parameter.Value, DBNull.Value)})
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return ToSqlite().ExecuteScalar()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Sub Cancel()
            ' Cancel throws here, whereas the real OleDbCommand attempts the cancel and does not
            ' throw.
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Prepare()
        End Sub
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.ParameterName = parameterName
            Me.OleDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType() As OleDbType
        ''' <summary>
        ''' DbType and OleDbType are independent here, whereas setting either one on the real
        ''' OleDbParameter also sets the other.
        ''' </summary>
        Public Overrides Property DbType() As DbType
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object

        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)()

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter(parameterName, value)
            _items.Add(parameter)
            Return parameter
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(CType(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Sub AddRange(ByVal values As Array)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            ' Remove, Insert, RemoveAt, AddRange, CopyTo and SetParameter all throw
            ' NotSupportedException here, though the real collection supports them.
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            Throw New NotSupportedException()
        End Sub
    End Class

    ''' <summary>
    ''' Fill and Update come from DbDataAdapter, through the OleDbCommands set on it.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
