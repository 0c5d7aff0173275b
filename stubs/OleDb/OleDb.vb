' Stands in for the Jet OLE DB provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0):
' the file named by Data Source is a SQLite database, opened through Mono.Data.Sqlite.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable
        Friend Cn As New SqliteConnection
        Private CnStr As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return CnStr
            End Get
            Set(ByVal value As String)
                CnStr = value
                Cn.ConnectionString = ToSqlite(value)
            End Set
        End Property

        ' Only Data Source is kept; password and the other Jet keys are dropped.
        Friend Shared Function ToSqlite(ByVal jet As String) As String
            Dim b As New DbConnectionStringBuilder With {.ConnectionString = jet}
            Dim path As String = b("Data Source")
            If IO.Path.DirectorySeparatorChar = "/"c Then path = path.Replace("\", "/")
            Return "Data Source=" & path & ";FailIfMissing=True"
        End Function

        Public Sub Open()
            Cn.Open()
        End Sub

        Public Sub Close()
            Cn.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Cn.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable
        Private Cmd As New SqliteCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String

        Public Sub New(ByVal sql As String, ByVal conn As OleDbConnection)
            CommandText = sql
            Connection = conn
        End Sub

        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Cmd.Parameters
            End Get
        End Property

        ' Jet SQL that SQLite does not take: "delete * from" and
        ' "ALTER TABLE t ALTER COLUMN c Identity (n,1)" (the next autonumber of t becomes n).
        Public Function ExecuteNonQuery() As Integer
            Dim m As Match = Regex.Match(CommandText, "^\s*ALTER\s+TABLE\s+(\w+)\s+ALTER\s+COLUMN\s+\w+\s+Identity\s*\(\s*(\d+)\s*,\s*1\s*\)\s*$", RegexOptions.IgnoreCase)
            If m.Success Then
                ' If sqlite_master has no table of that name, the insert adds nothing and the call
                ' returns without an error, unlike Jet, which fails on an unknown table.
                Using c As New SqliteCommand("delete from sqlite_sequence where name=@t collate nocase; " &
                        "insert into sqlite_sequence (name, seq) select name, @n from sqlite_master where type='table' and name=@t collate nocase", Connection.Cn)
                    c.Parameters.AddWithValue("@t", m.Groups(1).Value)
                    c.Parameters.AddWithValue("@n", CLng(m.Groups(2).Value) - 1)
                    Return c.ExecuteNonQuery()
                End Using
            End If
            Cmd.CommandText = Regex.Replace(CommandText, "^(\s*delete)\s+\*(\s+from\b)", "$1$2", RegexOptions.IgnoreCase)
            Cmd.Connection = Connection.Cn
            Return Cmd.ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Cmd.Dispose()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Friend Da As SqliteDataAdapter

        Public Sub New(ByVal sql As String, ByVal connectionString As String)
            Da = New SqliteDataAdapter(sql, OleDbConnection.ToSqlite(connectionString))
        End Sub

        Public Sub New(ByVal sql As String, ByVal conn As OleDbConnection)
            Da = New SqliteDataAdapter(sql, conn.Cn)
        End Sub

        ' Named parameters on a "?" statement bind in the order they were added.
        Public ReadOnly Property SelectCommand As SqliteCommand
            Get
                Return Da.SelectCommand
            End Get
        End Property

        Public Function Fill(ByVal ds As DataSet) As Integer
            Return Da.Fill(ds)
        End Function

        Public Function Fill(ByVal ds As DataSet, ByVal tableName As String) As Integer
            Return Da.Fill(ds, tableName)
        End Function

        Public Function Fill(ByVal dt As DataTable) As Integer
            Return Da.Fill(dt)
        End Function

        Public Function Update(ByVal ds As DataSet, ByVal tableName As String) As Integer
            Return Da.Update(ds, tableName)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Da.Dispose()
        End Sub
    End Class

    ' Gives the adapter the INSERT/UPDATE/DELETE commands its Update runs.
    Public Class OleDbCommandBuilder
        Private Cb As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Cb = New SqliteCommandBuilder(adapter.Da)
        End Sub
    End Class

End Namespace
