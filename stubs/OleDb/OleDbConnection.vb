' Stand-in for the Access database engine (System.Data.OleDb with the ACE provider), which Mono
' lacks: every OleDb call throws there. The programs compile these types as their own source, so
' they win over the framework's. Only the members that the programs call. Each connection opens
' the SQLite file named by the connection string's Data Source (\ read as /, |DataDirectory| as the
' program's folder; the password part is ignored) through Mono.Data.Sqlite.
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        ' The open SQLite connection; Nothing while closed.
        Friend Sqlite As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(AccessVal))
            SqliteFunction.RegisterFunction(GetType(AccessFormat))
        End Sub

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
                _connectionString = If(value, "")
            End Set
        End Property

        ' The file named by Data Source.
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim parts As New DbConnectionStringBuilder With {.ConnectionString = _connectionString}
                Dim file As Object = Nothing
                If Not parts.TryGetValue("Data Source", file) Then Return ""
                Dim folder As String = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppDomain.CurrentDomain.BaseDirectory)
                Return CStr(file).Replace("|DataDirectory|", folder.TrimEnd("/"c, "\"c) & "\").Replace("\", "/")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ' Like ACE: a missing file or one that is no database fails here, and opening an open
        ' connection is an error.
        Public Overrides Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim file As String = DataSource
            If Not IO.File.Exists(file) Then Throw New OleDbException($"Could not find file '{file}'.", Nothing)
            Dim db As New SqliteConnection("Data Source=" & file)
            Try
                db.Open()
                Using check As New SqliteCommand("SELECT COUNT(*) FROM sqlite_master", db)
                    check.ExecuteScalar()
                End Using
            Catch ex As SqliteException
                db.Dispose()
                Throw New OleDbException($"Unrecognized database format '{file}'.", ex)
            End Try
            Sqlite = db
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If Sqlite Is Nothing Then Return
            Sqlite.Dispose()
            Sqlite = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New OleDbTransaction(Me, Sqlite.BeginTransaction())
        End Function

        ' Only OleDbSchemaGuid.Tables: a row (TABLE_NAME, TABLE_TYPE) for each table of the file,
        ' leaving out SQLite's own tables.
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            If schema <> OleDbSchemaGuid.Tables Then Throw New ArgumentException("Only OleDbSchemaGuid.Tables is served.", NameOf(schema))
            If Sqlite Is Nothing Then Throw New InvalidOperationException("GetOleDbSchemaTable requires an open connection.")
            Dim tables As New DataTable("Tables")
            Using cmd As New SqliteCommand("SELECT name AS TABLE_NAME, 'TABLE' AS TABLE_TYPE FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite!_%' ESCAPE '!' ORDER BY name COLLATE NOCASE", Sqlite),
                  reader As SqliteDataReader = cmd.ExecuteReader()
                tables.Load(reader)
            End Using
            Return tables
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Sqlite As SqliteTransaction

        Friend Sub New(connection As OleDbConnection, transaction As SqliteTransaction)
            _connection = connection
            Sqlite = transaction
        End Sub

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Sqlite.IsolationLevel
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Sqlite.Rollback()
        End Sub
    End Class

    ' Every error of the database file reaches the programs as this, as it does from ACE.
    <Serializable>
    Public NotInheritable Class OleDbException
        Inherits DbException

        Friend Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub

        Public ReadOnly Property Errors As New OleDbErrorCollection()
    End Class

    ' Named by OleDbException.Errors; the message is on the exception itself.
    Public NotInheritable Class OleDbErrorCollection
    End Class

    ' Access's Val(): the number that a text starts with (ORDER BY Val(BillNo)).
    <SqliteFunction(Name:="Val", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class AccessVal
        Inherits SqliteFunction

        Public Overrides Function Invoke(args As Object()) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Conversion.Val(Convert.ToString(args(0), CultureInfo.InvariantCulture))
        End Function
    End Class

    ' Access's Format() of a date: Format(Irrig.IDate,'dd/MM/yyyy').
    <SqliteFunction(Name:="Format", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class AccessFormat
        Inherits SqliteFunction

        Public Overrides Function Invoke(args As Object()) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Date.Parse(CStr(args(0)), CultureInfo.InvariantCulture).ToString(CStr(args(1)), CultureInfo.InvariantCulture)
        End Function
    End Class

End Namespace
