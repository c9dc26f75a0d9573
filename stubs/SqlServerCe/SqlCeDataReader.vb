' Stand-in for SQL Server Compact's SqlCeDataReader: reads the rows of a SQLite query.
Public Class SqlCeDataReader
    Private ReadOnly Inner As Mono.Data.Sqlite.SqliteDataReader

    Friend Sub New(ByVal reader As Mono.Data.Sqlite.SqliteDataReader)
        Inner = reader
    End Sub

    Public Function Read() As Boolean
        Return Inner.Read()
    End Function

    Public Sub Close()
        Inner.Close()
    End Sub

    Public ReadOnly Property Item(ByVal index As Integer) As Object
        Get
            Return Inner(index)
        End Get
    End Property
End Class
