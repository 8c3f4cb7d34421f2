' Stand-in for System.Data.OracleClient: the same class names, handing every call on to MySqlConnector
' against MariaDB. Full-width blanks outside quoted literals become blanks and :name parameters @name.
Imports System.Data.Common
Imports System.Text
Imports MySqlConnector

Namespace System.Data.OracleClient

    Public NotInheritable Class OracleConnection
        Implements IDisposable

        Friend ReadOnly mConn As New MySqlConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            mConn.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString() As String
            Get
                Return mConn.ConnectionString
            End Get
            Set(ByVal value As String)
                mConn.ConnectionString = value
            End Set
        End Property

        Public ReadOnly Property State() As ConnectionState
            Get
                Return mConn.State
            End Get
        End Property

        Public Sub Open()
            mConn.Open()
        End Sub

        Public Sub Close()
            mConn.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            mConn.Dispose()
        End Sub
    End Class

    Public NotInheritable Class OracleParameterCollection
        Friend ReadOnly mList As New List(Of KeyValuePair(Of String, Object))

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            ' Returns nothing here, unlike the library's AddWithValue, which returns the new
            ' OracleParameter. A leading colon is dropped, so "MSGNO" and ":MSGNO" name the same
            ' parameter, and fncCommand puts an @ in front.
            mList.Add(New KeyValuePair(Of String, Object)(parameterName.TrimStart(":"c), value))
        End Sub

        Public Sub Clear()
            mList.Clear()
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return mList.Count
            End Get
        End Property
    End Class

    Public NotInheritable Class OracleCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OracleConnection
        Public ReadOnly Property Parameters As New OracleParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OracleConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Private Function fncCommand() As MySqlCommand
            ' The library sends the statement text as written. Here each call instead rewrites it
            ' with fncTranslate and builds a fresh MySqlCommand on the wrapped MySqlConnection,
            ' with every parameter renamed to @name.
            Dim cmd As New MySqlCommand(fncTranslate(CommandText), Connection.mConn)
            For Each p As KeyValuePair(Of String, Object) In Parameters.mList
                cmd.Parameters.AddWithValue("@" & p.Key, If(p.Value, DBNull.Value))
            Next
            Return cmd
        End Function

        ''' <summary>Oracle reads full-width blanks as blanks and names parameters :name; MariaDB does neither.</summary>
        Friend Shared Function fncTranslate(ByVal strSQL As String) As String
            Dim sb As New StringBuilder
            Dim blnQuote As Boolean = False
            For i As Integer = 0 To strSQL.Length - 1
                Dim c As Char = strSQL(i)
                ' Each apostrophe flips the in-literal flag, so a doubled '' inside a literal
                ' flips it twice and the literal stays protected; nothing between quotes is
                ' rewritten.
                If c = "'"c Then
                    blnQuote = Not blnQuote
                ElseIf Not blnQuote AndAlso c = ChrW(&H3000) Then
                    c = " "c
                ElseIf Not blnQuote AndAlso c = ":"c AndAlso i + 1 < strSQL.Length AndAlso Char.IsLetter(strSQL(i + 1)) Then
                    c = "@"c
                End If
                sb.Append(c)
            Next
            Return sb.ToString()
        End Function

        Public Function ExecuteReader() As OracleDataReader
            Return New OracleDataReader(fncCommand().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd As MySqlCommand = fncCommand()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using cmd As MySqlCommand = fncCommand()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>
        ''' Empty in this stub, unlike the library's OracleCommand.Dispose; each execute makes its
        ''' own MySqlCommand instead.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>Hands each call on to the MySqlConnector reader it wraps.</summary>
    Public NotInheritable Class OracleDataReader
        Inherits DbDataReader

        Private ReadOnly r As MySqlDataReader

        Friend Sub New(ByVal reader As MySqlDataReader)
            r = reader
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return r.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return r.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return r.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return r.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return r.RecordsAffected
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return r(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return r(name)
            End Get
        End Property
        Public Overrides Sub Close()
            r.Close()
        End Sub
        Public Overrides Function GetSchemaTable() As DataTable
            Return r.GetSchemaTable()
        End Function
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return r.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return r.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return r.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return r.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return r.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return r.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return r.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return r.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return r.GetDouble(ordinal)
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return r.GetEnumerator()
        End Function
        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return r.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return r.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return r.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return r.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return r.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return r.GetInt64(ordinal)
        End Function
        Public Overrides Function GetName(ordinal As Integer) As String
            Return r.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(name As String) As Integer
            Return r.GetOrdinal(name)
        End Function
        Public Overrides Function GetString(ordinal As Integer) As String
            Return r.GetString(ordinal)
        End Function
        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return r.GetValue(ordinal)
        End Function
        Public Overrides Function GetValues(values() As Object) As Integer
            Return r.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return r.IsDBNull(ordinal)
        End Function
        Public Overrides Function NextResult() As Boolean
            Return r.NextResult()
        End Function
        Public Overrides Function Read() As Boolean
            Return r.Read()
        End Function
    End Class

End Namespace
