' Stand-in for OleDbCommand of the Access database engine (see OleDbConnection.vb): hands each
' statement on to Mono.Data.Sqlite after turning the Access SQL that the programs write into SQLite's.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' The timeout is stored but never passed to the SQLite statement, so it has no effect in
        ''' this stub, unlike OleDbCommand, which stops a command that runs longer than this.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' CommandType is stored but ignored, so every command runs its text as SQL, unlike
        ''' OleDbCommand, which handles StoredProcedure and TableDirect text differently.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = DirectCast(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ' Each run prepares its statement anew.
        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>
        ''' Cancel does nothing in this stub, whereas OleDbCommand tries to stop a command that is
        ''' running.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Using statement As SqliteCommand = ToSqlite()
                Try
                    Return statement.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw New OleDbException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As OleDbDataReader = ExecuteReader()
                Return If(reader.Read(), reader.GetValue(0), Nothing)
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            Dim statement As SqliteCommand = ToSqlite()
            Try
                Return New OleDbDataReader(statement.ExecuteReader(behavior), statement)
            Catch ex As SqliteException
                statement.Dispose()
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ' The SQLite statement with the parameters bound by position, as ACE binds them.
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open and available Connection. The connection's current state is closed.")
            End If
            Dim placeholders As Integer
            Dim statement As New SqliteCommand(Translate(CommandText, placeholders), _connection.Sqlite)
            ' If no transaction is set, the statement simply runs on the connection in this stub,
            ' unlike OleDbCommand, which throws when its connection has a pending local
            ' transaction that the command was not given.
            If _transaction IsNot Nothing Then statement.Transaction = _transaction.Sqlite
            If _parameters.Count < placeholders Then
                statement.Dispose()
                Throw New OleDbException("No value given for one or more required parameters.", Nothing)
            End If
            For i As Integer = 0 To placeholders - 1
                statement.Parameters.Add(New SqliteParameter With {.Value = ToStored(_parameters(i).Value)})
            Next
            Return statement
        End Function

        ' Dates are stored as text in one sortable form, so that BETWEEN, >= and ORDER BY compare them
        ' as dates; Yes/No as Access's -1/0; a Single as the double of its shortest text, so that it
        ' reads back and compares as the same Single.
        Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        Friend Shared Function ToStored(value As Object) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
            If TypeOf value Is Boolean Then Return If(CBool(value), -1, 0)
            If TypeOf value Is Single Then Return Double.Parse(CSng(value).ToString("R", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
            Return value
        End Function

        ' Access SQL into SQLite's: ? and @name placeholders both become ?, #date# literals become
        ' dates in the stored form, True/False become -1/0 and TOP n becomes LIMIT n. Quoted text and
        ' [names] pass unchanged; Val() and Format() are functions of the connection.
        Private Shared ReadOnly TopCount As New Regex("\G\s+(\d+)")

        Friend Shared Function Translate(sql As String, ByRef placeholders As Integer) As String
            Dim result As New StringBuilder()
            Dim limit As String = Nothing
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If c = "'"c OrElse c = "["c OrElse c = "#"c Then
                    Dim last As Integer = sql.IndexOf(If(c = "["c, "]"c, c), i + 1)
                    If last < 0 Then last = sql.Length - 1
                    If c = "#"c Then
                        Dim literal As Date = Date.ParseExact(sql.Substring(i + 1, last - i - 1).Trim(), {"yyyy-MM-dd", "MM/dd/yyyy", DateFormat, "MM/dd/yyyy HH:mm:ss"}, CultureInfo.InvariantCulture, DateTimeStyles.None)
                        result.Append("'"c).Append(ToStored(literal)).Append("'"c)
                    Else
                        result.Append(sql, i, last - i + 1)
                    End If
                    i = last + 1
                ElseIf c = "?"c Then
                    result.Append("?"c)
                    placeholders += 1
                    i += 1
                ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c Then
                    Dim last As Integer = i + 1
                    While last < sql.Length AndAlso (Char.IsLetterOrDigit(sql(last)) OrElse sql(last) = "_"c)
                        last += 1
                    End While
                    Dim word As String = sql.Substring(i, last - i)
                    Dim count As Match = If(word.Equals("TOP", StringComparison.OrdinalIgnoreCase), TopCount.Match(sql, last), Match.Empty)
                    If c = "@"c Then
                        result.Append("?"c)
                        placeholders += 1
                    ElseIf word.Equals("True", StringComparison.OrdinalIgnoreCase) Then
                        result.Append("-1")
                    ElseIf word.Equals("False", StringComparison.OrdinalIgnoreCase) Then
                        result.Append("0")
                    ElseIf count.Success Then
                        limit = count.Groups(1).Value
                        last += count.Length
                    Else
                        result.Append(word)
                    End If
                    i = last
                Else
                    result.Append(c)
                    i += 1
                End If
            End While
            If limit IsNot Nothing Then result.Append(" LIMIT ").Append(limit)
            Return result.ToString()
        End Function
    End Class

End Namespace
