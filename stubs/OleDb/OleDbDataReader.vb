' Stand-in for OleDbDataReader of the Access database engine (see OleDbConnection.vb): reads a
' Mono.Data.Sqlite result and gives each column the .NET type of the Access type it was declared
' with (LONG Integer, SHORT Short, BYTE Byte, REAL Single, DOUBLE Double, DATETIME Date, YESNO
' Boolean, TEXT/MEMO String), as ACE does; computed columns keep SQLite's type.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _reader As SqliteDataReader
        Private ReadOnly _statement As SqliteCommand

        Friend Sub New(reader As SqliteDataReader, statement As SqliteCommand)
            _reader = reader
            _statement = statement
        End Sub

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Select Case _reader.GetDataTypeName(ordinal).Split("("c)(0).Trim().ToUpperInvariant()
                Case "LONG", "INTEGER" : Return GetType(Integer)
                Case "SHORT" : Return GetType(Short)
                Case "BYTE" : Return GetType(Byte)
                Case "REAL" : Return GetType(Single)
                Case "DOUBLE" : Return GetType(Double)
                Case "DATETIME" : Return GetType(Date)
                Case "YESNO" : Return GetType(Boolean)
                Case "TEXT", "MEMO" : Return GetType(String)
                ' A declared type not listed above, such as CURRENCY, keeps whatever type the
                ' SQLite reader reports, whereas ACE gives Decimal for a Currency column.
                Case Else : Return _reader.GetFieldType(ordinal)
            End Select
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Dim value As Object = _reader.GetValue(ordinal)
            Dim type As Type = GetFieldType(ordinal)
            If value Is DBNull.Value OrElse value.GetType() Is type Then Return value
            Return Convert.ChangeType(value, type, CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetValues(values As Object()) As Integer
            Dim count As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To count - 1
                values(i) = GetValue(i)
            Next
            Return count
        End Function

        ' The builder of INSERT statements leaves out no column: an AutoNumber column that a row
        ' leaves empty gets the next number, and one that a row sets keeps its value (CopyTables
        ' copies Sr_No so).
        Public Overrides Function GetSchemaTable() As DataTable
            Dim schema As DataTable = _reader.GetSchemaTable()
            For Each column As DataRow In schema.Rows
                column("DataType") = GetFieldType(CInt(column("ColumnOrdinal")))
                column("IsAutoIncrement") = False
            Next
            Return schema
        End Function

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _reader.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _reader.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _reader.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _reader.RecordsAffected
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _reader.NextResult()
        End Function

        Public Overrides Sub Close()
            _reader.Close()
            _statement.Dispose()
        End Sub

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _reader.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return _reader.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _reader.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return _reader.IsDBNull(ordinal)
        End Function

        ''' <summary>
        ''' GetString and the typed getters below convert whatever GetValue returns. For example,
        ''' GetInt32 on a DOUBLE column holding 2.5 returns 2, because Convert rounds to even, and
        ''' GetString on a number returns its text. The framework's OleDbDataReader throws
        ''' InvalidCastException when the column's type is not the one asked for.
        ''' </summary>
        Public Overrides Function GetString(ordinal As Integer) As String
            Return CStr(GetValue(ordinal))
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return _reader.GetGuid(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer As Byte(), bufferOffset As Integer, length As Integer) As Long
            Return _reader.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer As Char(), bufferOffset As Integer, length As Integer) As Long
            Return _reader.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
    End Class

End Namespace
