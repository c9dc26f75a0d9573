' Form a shows a loading form while it reads the highest chord_no into ChordsMaxRange and the
' alphabetically last chord name into Mychord_txt. It then calls conlist to fill a_cmbx. b_btn
' looks up the typed or selected chord and writes its name and info into a_txt, and the other
' buttons open other forms.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient

Public Class a

    Private Sub load1() Handles MyBase.Load

        Loadingafrm.Show()
        Loadingafrm.Refresh()

        Try
            Conn.Open()

            comm = New SqlCeCommand("SELECT TOP 1 chord_no FROM tblChords ORDER BY chord_no DESC;", Conn)
            rdr = comm.ExecuteReader

            While rdr.Read

                ' TOP 1 means this runs at most once. An empty table leaves ChordsMaxRange
                ' unchanged.
                ChordsMaxRange = rdr.Item(0)

            End While
            rdr.Close()

            comm = New SqlCeCommand("SELECT TOP 1 chord FROM tblChords ORDER BY chord DESC;", Conn)
            rdr = comm.ExecuteReader

            While rdr.Read

                Mychord_txt.Text = rdr.Item(0)

            End While
            rdr.Close()

            ' Closed before conlist because conlist opens Conn itself, and opening an already open
            ' connection throws.
            Conn.Close()

            conlist()

        Finally
            ' Runs even if a query throws. Closing an already closed connection does nothing.
            Conn.Close()
            Loadingafrm.Close()
        End Try

       
    End Sub

    Private Sub b_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_btn.Click

        Conn.Open()

        Try
            comm = New SqlCeCommand("SELECT chord FROM tblChords WHERE chord = @chord;", Conn)
            comm.Parameters.AddWithValue("@chord", a_cmbx.Text)
            rdr = comm.ExecuteReader

            While rdr.Read

                ' If several rows match, only the last name is kept. The info loop below then
                ' appends one line per matching row.
                a_txt.Text = rdr.Item(0)

            End While
            rdr.Close()

            comm = New SqlCeCommand("SELECT info FROM tblChords WHERE chord = @chord;", Conn)
            comm.Parameters.AddWithValue("@chord", a_cmbx.Text)
            rdr = comm.ExecuteReader
            While rdr.Read

                a_txt.Text = a_txt.Text & vbNewLine & rdr.Item(0)

            End While
            rdr.Close()

        Finally
            Conn.Close()
        End Try

       
    End Sub

    Private Sub c_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_btn.Click


        b.Show()
    End Sub

    Private Sub About_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About_btn.Click
        Aboutfrm.Show()
    End Sub
End Class
