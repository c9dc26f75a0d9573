' Stand-in for SQL Server Compact's SqlCeDataAdapter: fills a DataSet from a SQLite query.
Public Class SqlCeDataAdapter
    Inherits Common.DbDataAdapter

    Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
        SelectCommand = New SqlCeCommand(selectCommandText, New SqlCeConnection(selectConnectionString)).Inner
    End Sub
End Class
