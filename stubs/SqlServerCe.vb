' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which runs only on Windows.
' Only the classes and members that the suite calls; the work is handed on to SQLite through
' Mono.Data.Sqlite, so a .sdf file here is a SQLite database. "Data Source=C:\X\Y.sdf" opens /X/Y.sdf,
' the way Mono maps the program paths, and like SQL Server Compact it opens an existing file and makes none.
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
            End Set
        End Property

        ''' <summary>The file that the Data Source names, with a drive letter taken off and \ made /.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New DbConnectionStringBuilder() With {.ConnectionString = _connectionString}
                Dim path As String = CStr(builder("Data Source"))
                If path.Length > 1 AndAlso path(1) = ":"c Then path = path.Substring(2)
                Return path.Replace("\"c, "/"c)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Reports SQLite's version string rather than a SQL Server Compact version, and
                ' gives an empty string while no connection is open.
                Return If(Inner Is Nothing, "", Inner.ServerVersion)
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
            End Get
        End Property

        Public Overrides Sub Open()
            Dim file As String = DataSource
            If Not IO.File.Exists(file) Then
                ' A missing file raises FileNotFoundException here, while SQL Server Compact
                ' reports the same case as a SqlCeException.
                Throw New FileNotFoundException("The database file cannot be found: " & file, file)
            End If
            Inner = New SqliteConnection("Data Source=" & file)
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then
                Inner.Dispose()
                Inner = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            ' The requested isolation level is ignored and SQLite's default transaction is used,
            ' whereas SQL Server Compact applies the level asked for.
            Return New SqlCeTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand("", Me)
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

    Public Class SqlCeCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New SqlCeParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As SqlCeConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Public Shadows Property Connection As SqlCeConnection
        Public Shadows Property Transaction As SqlCeTransaction

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(value As DbConnection)
                Connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As DbTransaction)
                Transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>The same command for SQLite, on the open connection, with each value bound by name.</summary>
        Private Function ToSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.Inner Is Nothing Then
                Throw New InvalidOperationException("ExecuteNonQuery requires an open and available Connection.")
            End If
            Dim command As New SqliteCommand(CommandText, Connection.Inner)
            If Transaction IsNot Nothing Then command.Transaction = Transaction.Inner
            For Each p As SqlCeParameter In _parameters
                command.Parameters.Add(New SqliteParameter(p.ParameterName, If(p.Value, DBNull.Value)))
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                       sourceVersion As DataRowVersion, value As Object)
            ' dbType, precision and scale are dropped here, while the real SqlCeParameter keeps
            ' them as its SqlDbType, Precision and Scale.
            Me.ParameterName = parameterName
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of SqlCeParameter)()

        Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
            _items.Add(value)
            Return value
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Default Public Shadows Property Item(index As Integer) As SqlCeParameter
            Get
                Return _items(index)
            End Get
            Set(value As SqlCeParameter)
                _items(index) = value
            End Set
        End Property

        Public Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, SqlCeParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return CType(_items, ICollection).SyncRoot
            End Get
        End Property
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ''' <summary>The reader type that the files import; none of them calls a member of it.</summary>
    Public MustInherit Class SqlCeDataReader
        Inherits DbDataReader
    End Class

End Namespace
