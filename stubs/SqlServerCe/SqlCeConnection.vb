' Stand-in for SQL Server Compact's SqlCeConnection, which is Windows-only native code: the .sdf
' file named by Data Source is opened as a SQLite database through Mono.Data.Sqlite.
Public Class SqlCeConnection
    Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteConnection

    Public Sub New(ByVal connectionString As String)
        Dim given As New Common.DbConnectionStringBuilder()
        given.ConnectionString = connectionString
        Dim target As New Mono.Data.Sqlite.SqliteConnectionStringBuilder()
        target.DataSource = CStr(given("Data Source")).Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory).Replace("\"c, IO.Path.DirectorySeparatorChar)
        target.FailIfMissing = True
        Inner = New Mono.Data.Sqlite.SqliteConnection(target.ConnectionString)
    End Sub

    Public Sub Open()
        Inner.Open()
    End Sub

    Public Sub Close()
        Inner.Close()
    End Sub
End Class
