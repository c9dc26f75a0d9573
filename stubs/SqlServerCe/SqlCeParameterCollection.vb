' Stand-in for SQL Server Compact's SqlCeParameterCollection: hands each value to the SQLite
' command.
Public Class SqlCeParameterCollection
    Private ReadOnly Inner As Mono.Data.Sqlite.SqliteParameterCollection

    Friend Sub New(ByVal parameters As Mono.Data.Sqlite.SqliteParameterCollection)
        Inner = parameters
    End Sub

    Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
        Inner.AddWithValue(parameterName, value)
    End Sub
End Class
