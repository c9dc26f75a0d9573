' Stand-in for SQL Server Compact's SqlCeCommand: the command runs on SQLite, which says
' "LIMIT n" where SQL Server Compact says "SELECT TOP n".
Public Class SqlCeCommand
    Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteCommand

    Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
        commandText = Text.RegularExpressions.Regex.Replace(commandText, "^\s*SELECT\s+TOP\s+(\d+)\s+(.*?)\s*;?\s*$", "SELECT $2 LIMIT $1;", Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline)
        Inner = New Mono.Data.Sqlite.SqliteCommand(commandText, connection.Inner)
    End Sub

    Public ReadOnly Property Parameters() As SqlCeParameterCollection
        Get
            Return New SqlCeParameterCollection(Inner.Parameters)
        End Get
    End Property

    Public Function ExecuteReader() As SqlCeDataReader
        Return New SqlCeDataReader(Inner.ExecuteReader())
    End Function
End Class
