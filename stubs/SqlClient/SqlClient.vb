' Stands in for SQL Server's client (System.Data.SqlClient): SqlConnection, SqlCommand and SqlDataReader
' hand on to MySqlConnector, against the local MariaDB that holds the ERP tables (stubs/hhh.sql).
Imports System.Data.Common
Imports MySqlConnector

Namespace Global.System.Data.SqlClient

    ''' <summary>
    ''' Unlike the real SqlConnection, this class has no Dispose, so it cannot stand in a Using
    ''' block, and only Close ends the connection.
    ''' </summary>
    Public Class SqlConnection
        Friend Cn As New MySqlConnection

        ' Keeps the parts of the connection string that MySqlConnector accepts (server, database,
        ' uid, pwd ...) and drops the rest, such as integrated security.
        Public Sub New(ByVal connectionString As String)
            Dim b As New MySqlConnectionStringBuilder
            ' Splitting on every ";" cuts a quoted value that holds one. Keys that MySqlConnector
            ' rejects are dropped silently. SqlConnection, by contrast, parses quoted values and
            ' throws on a keyword it does not support.
            For Each part As String In connectionString.Split(";"c)
                Dim i As Integer = part.IndexOf("="c)
                If i > 0 Then
                    Try
                        b(part.Substring(0, i).Trim()) = part.Substring(i + 1).Trim()
                    Catch ex As ArgumentException
                    End Try
                End If
            Next
            Cn.ConnectionString = b.ConnectionString
        End Sub

        Public Sub Open()
            Cn.Open()
        End Sub

        Public Sub Close()
            Cn.Close()
        End Sub
    End Class

    Public Class SqlCommand
        Dim Cmd As MySqlCommand

        Public Sub New(ByVal sql As String, ByVal conn As SqlConnection)
            ' The text goes to MariaDB as written, so SQL Server-only syntax such as TOP or
            ' bracketed names fails here, though SQL Server takes it.
            Cmd = New MySqlCommand(sql, conn.Cn)
        End Sub

        Public ReadOnly Property Parameters As MySqlParameterCollection
            Get
                Return Cmd.Parameters
            End Get
        End Property

        Public Function ExecuteReader() As SqlDataReader
            Return New SqlDataReader(Cmd.ExecuteReader())
        End Function
    End Class

    ' A DbDataReader (so DataTable.Load takes it) whose every member asks the MySqlDataReader.
    Public Class SqlDataReader
        Inherits DbDataReader
        Dim R As MySqlDataReader

        Friend Sub New(ByVal reader As MySqlDataReader)
            R = reader
        End Sub

        Public Overrides Function Read() As Boolean
            Return R.Read()
        End Function
        Public Overrides Function NextResult() As Boolean
            Return R.NextResult()
        End Function
        Public Overrides Sub Close()
            R.Close()
        End Sub
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return R.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return R.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return R.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return R.RecordsAffected
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return R.FieldCount
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return R.GetValue(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return R.GetValue(R.GetOrdinal(name))
            End Get
        End Property
        Public Overrides Function GetSchemaTable() As DataTable
            Return R.GetSchemaTable()
        End Function
        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return R.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return R.GetOrdinal(name)
        End Function
        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return R.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return R.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return R.GetValue(ordinal)
        End Function
        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return R.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return R.IsDBNull(ordinal)
        End Function
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return R.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return R.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return R.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return R.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return R.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return R.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return R.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return R.GetDouble(ordinal)
        End Function
        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return R.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return R.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return R.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return R.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return R.GetInt64(ordinal)
        End Function
        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return R.GetString(ordinal)
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return R.GetEnumerator()
        End Function
    End Class

End Namespace
