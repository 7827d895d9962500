' Stand-in for SQL Server Compact's ADO.NET provider, whose engine needs Windows DLLs. Each class
' hands its work to SQLite through Mono.Data.Sqlite, so the database file is an SQLite file. The SQL
' is passed on as it is: SQLite reads [bracketed] names and @p1 parameters too. Only the members
' that the program calls are here, beside what the ADO.NET base classes require.

Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' A connection to the file named by Data Source; |DataDirectory| is the program's folder. As with
    ''' SQL Server Compact, opening a file that does not exist fails instead of creating it.
    ''' </summary>
    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String

        Friend ReadOnly Property Inner As New SqliteConnection

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
                ' Always substitutes the program folder and ignores any DataDirectory set through
                ' AppDomain.SetData, which SQL Server Compact honours. Every backslash in the
                ' whole string then becomes the platform's separator.
                Dim path As String = value.Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory & "\")
                Inner.ConnectionString = path.Replace("\"c, IO.Path.DirectorySeparatorChar) & ";FailIfMissing=True"
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New SqlCeTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand With {.Connection = Me}
        End Function
    End Class

    Public Class SqlCeTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As SqlCeConnection

        Friend Sub New(connection As SqlCeConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Friend ReadOnly Property Inner As SqliteTransaction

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

    ''' <summary>
    ''' A parameter as SQL Server Compact takes it. It holds the SQLite parameter that the command
    ''' runs with, so a value set here, or by a data adapter from a row, reaches the SQL.
    ''' </summary>
    Public Class SqlCeParameter
        ''' <summary>
        ''' Unlike SQL Server Compact's parameter, this class is not a DbParameter. Only Value can
        ''' be read or set through it, and the name, type, size and source column exist only on
        ''' Inner.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                       sourceVersion As DataRowVersion, value As Object)
            Dim type As DbType = New SqlClient.SqlParameter With {.SqlDbType = dbType}.DbType
            Inner = New SqliteParameter(parameterName, type, size, sourceColumn, sourceVersion) With {
                .Direction = direction, .IsNullable = isNullable, .Value = value}
        End Sub

        Friend ReadOnly Property Inner As SqliteParameter

        Public Property Value As Object
            Get
                Return Inner.Value
            End Get
            Set(value As Object)
                Inner.Value = value
            End Set
        End Property
    End Class

    Public Class SqlCeParameterCollection
        Inherits Collections.ObjectModel.Collection(Of SqlCeParameter)

        Private ReadOnly _inner As SqliteParameterCollection

        Friend Sub New(inner As SqliteParameterCollection)
            _inner = inner
        End Sub

        ''' <summary>
        ''' Only inserts reach the SQLite collection. Remove, Clear and setting an item by index
        ''' change this list but not the one the command runs with, whereas SQL Server Compact keeps
        ''' a single collection.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As SqlCeParameter)
            MyBase.InsertItem(index, item)
            _inner.Insert(index, item.Inner)
        End Sub
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand

        Private ReadOnly _inner As New SqliteCommand
        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction

        Public Sub New()
            Parameters = New SqlCeParameterCollection(_inner.Parameters)
        End Sub

        ''' <summary>
        ''' This shadows DbCommand.Parameters, so code holding the command as a DbCommand sees the
        ''' SQLite collection instead. A parameter added there does not appear here, unlike SQL
        ''' Server Compact, where both views are one collection.
        ''' </summary>
        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection

        Public Overrides Property CommandText As String
            Get
                Return _inner.CommandText
            End Get
            Set(value As String)
                _inner.CommandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return _inner.CommandTimeout
            End Get
            Set(value As Integer)
                _inner.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return _inner.CommandType
            End Get
            Set(value As CommandType)
                _inner.CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return _inner.DesignTimeVisible
            End Get
            Set(value As Boolean)
                _inner.DesignTimeVisible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _inner.UpdatedRowSource
            End Get
            Set(value As UpdateRowSource)
                _inner.UpdatedRowSource = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, SqlCeConnection)
                _inner.Connection = _connection?.Inner
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, SqlCeTransaction)
                _inner.Transaction = _transaction?.Inner
            End Set
        End Property

        ''' <summary>The SQLite parameters, which a data adapter fills from each row it saves.</summary>
        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _inner.Parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return _inner.CreateParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return _inner.ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return _inner.ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return _inner.ExecuteScalar()
        End Function

        Public Overrides Sub Prepare()
            _inner.Prepare()
        End Sub

        Public Overrides Sub Cancel()
            _inner.Cancel()
        End Sub
    End Class

    ''' <summary>
    ''' The ADO.NET data adapter does the filling and saving; this only gives its commands the type
    ''' whose Parameters the table adapter fills.
    ''' </summary>
    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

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

End Namespace
