' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which is Windows-only and can't be had
' here. It keeps the names and the members that RC Roll Centre calls and hands the SQL to SQLite
' through Mono.Data.Sqlite, so the table adapters really read and write the RCCar.sdf file.
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' "Data Source=|DataDirectory|\RCCar.sdf": |DataDirectory| is the AppDomain's "DataDirectory"
    ''' value, else the program's folder, and a backslash is a folder separator.
    ''' </summary>
    Public Class SqlCeConnection
        Inherits DbConnection

        Friend ReadOnly Db As New SqliteConnection()
        Private _connectionString As String = ""

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
            End Set
        End Property

        Public Overrides Sub Open()
            Dim folder = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
            Db.ConnectionString = _connectionString.Replace("|DataDirectory|", folder).Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
            ' Mono.Data.Sqlite creates the database file when it is missing, whereas SQL Server
            ' Compact's Open throws when the file is not found.
            Db.Open()
        End Sub

        Public Overrides Sub Close()
            Db.Close()
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Db.State
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Db.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Db.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Db.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Db.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New SqlCeTransaction(Me, Db.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function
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

    ''' <summary>
    ''' Each execution builds a SQLite command on the connection's SQLite database with the current
    ''' parameter values.
    ''' </summary>
    Public Class SqlCeCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New SqlCeParameterCollection()

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Protected Overrides Property DbConnection As DbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Private Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, CType(DbConnection, SqlCeConnection).Db)
            If DbTransaction IsNot Nothing Then command.Transaction = CType(DbTransaction, SqlCeTransaction).Inner
            For Each parameter As SqlCeParameter In _parameters
                ' Only the name and the value reach SQLite, so DbType and Size never shape the
                ' query, unlike SQL Server Compact, which binds each parameter with its declared
                ' type.
                command.Parameters.Add(New SqliteParameter(parameter.ParameterName, parameter.Value))
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        ''' <summary>
        ''' Does nothing in this stub, unlike SQL Server Compact, which prepares the command on the
        ''' database; here each execution builds a new SQLite command anyway.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The table adapters' form: the SQL type, size, precision and scale are SQL Server
        ''' Compact's own and SQLite needs none of them.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean,
                       precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            ' The dbType argument is never mapped onto DbType, so DbType keeps its default,
            ' whereas SQL Server Compact sets it from the given SQL type.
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
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of SqlCeParameter)

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, SqlCeParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) p.ParameterName = parameterName)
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
            RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            SetParameter(IndexOf(parameterName), value)
        End Sub
    End Class

    ''' <summary>
    ''' Fill and Update are DbDataAdapter's own; they run through SqlCeCommand.
    ''' </summary>
    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
