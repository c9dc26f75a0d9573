' Keeps one shared SQL Server Compact connection, command and reader for the forms. conlist fills
' form a's chord combo box by querying each chord number from 1 to ChordsMaxRange.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient


Module Module1
    Public Conn As New SqlCeConnection("Data Source='|DataDirectory|\a.txt.sdf'")
    Public comm As New SqlCeCommand("", Conn)
    Public rdr As SqlCeDataReader
    Public DtAdapt As SqlCeDataAdapter
    Public DtSet As DataSet
    ''' <summary>
    ''' Form a's load handler sets this to the highest chord_no. Until then it is 0, and conlist
    ''' adds nothing.
    ''' </summary>
    Public ChordsMaxRange As Integer

    Sub conlist()

        a.a_cmbx.Items.Clear()

        Conn.Open()
        Try
            ' Each number gets its own query. A missing number adds no item, and a number shared
            ' by several rows adds each of them.
            For i = 1 To ChordsMaxRange

                comm = New SqlCeCommand("SELECT chord FROM tblChords WHERE chord_no = @chord_no;", Conn)
                comm.Parameters.AddWithValue("@chord_no", i)
                rdr = comm.ExecuteReader
                While rdr.Read

                    a.a_cmbx.Items.Add(rdr.Item(0))


                End While
                rdr.Close()
            Next

        

        Finally
            Conn.Close()
        End Try

    End Sub


End Module
