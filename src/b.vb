''' <summary>
''' On load, fills a DataSet with every tblChords row, ordered by chord_no, and binds that table to
''' the b_dgv grid.
''' </summary>
Public Class b

    Private Sub b_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DtAdapt = New SqlCeDataAdapter("SELECT * FROM tblChords ORDER BY chord_no;", My.Settings.b_txtConnectionString)
        DtSet = New DataSet
        DtAdapt.Fill(DtSet, "tblChords")
        b_dgv.DataSource = DtSet.Tables("tblChords")

    End Sub
End Class
