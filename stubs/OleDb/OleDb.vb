' Stand-in for System.Data.OleDb with Access's Jet engine, neither of which Mono has (its
' OleDbConnection throws "OleDb is not implemented"). It carries only the members the reader calls
' and hands the work on to SQLite through Mono.Data.Sqlite. The data lives in the file that the
' connection string's Data Source names; a missing file is created from the schema script of the
' same name with the extension .sql. Jet's SQL is turned into SQLite's: "select top n ..." becomes
' "select ... limit n", and the bare column name default is bracketed. "?" parameters bind by
' position. The types sit in the global namespace, so VB finds them before System.Data.OleDb.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public Class OleDbConnection
    Implements IDisposable
    Friend ReadOnly Inner As SqliteConnection

    Public Sub New(ByVal connectionString As String)
        Dim file As String = Nothing
        For Each part As String In connectionString.Split(";"c)
            Dim kv() As String = part.Split(New Char() {"="c}, 2)
            If kv.Length = 2 AndAlso kv(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then file = kv(1).Trim().Replace("\", "/")
        Next
        Dim create As Boolean = Not IO.File.Exists(file)
        Inner = New SqliteConnection("Data Source=" & file)
        If create Then
            Inner.Open()
            Using schema As New SqliteCommand(IO.File.ReadAllText(Path.ChangeExtension(file, ".sql")), Inner)
                schema.ExecuteNonQuery()
            End Using
            Inner.Close()
        End If
    End Sub

    Public Sub Open()
        Inner.Open()
    End Sub

    Public Sub Close()
        Inner.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Inner.Dispose()
    End Sub
End Class

Public Class OleDbCommand
    Implements IDisposable
    Friend ReadOnly Inner As SqliteCommand
    Public ReadOnly Parameters As OleDbParameterCollection

    Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
        sql = Regex.Replace(sql, "(?<![\[\w])default(?![\]\w])", "[default]", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "^\s*select\s+top\s+(\d+)\s+(.*)$", "select $2 limit $1", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Inner = New SqliteCommand(sql, connection.Inner)
        Parameters = New OleDbParameterCollection(Inner)
    End Sub

    Public Function ExecuteScalar() As Object
        Return Inner.ExecuteScalar()
    End Function

    Public Function ExecuteNonQuery() As Integer
        Return Inner.ExecuteNonQuery()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Inner.Dispose()
    End Sub
End Class

Public Class OleDbParameterCollection
    Private ReadOnly command As SqliteCommand

    Friend Sub New(ByVal command As SqliteCommand)
        Me.command = command
    End Sub

    ' The name is dropped: like OLE DB, SQLite binds unnamed "?" parameters in the order added.
    Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
        command.Parameters.Add(New SqliteParameter() With {.Value = value})
    End Sub
End Class

Public Class OleDbDataAdapter
    Implements IDisposable
    Public ReadOnly SelectCommand As OleDbCommand

    Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
        SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
    End Sub

    Public Function Fill(ByVal dataTable As DataTable) As Integer
        Using adapter As New SqliteDataAdapter(SelectCommand.Inner)
            Return adapter.Fill(dataTable)
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SelectCommand.Dispose()
    End Sub
End Class
