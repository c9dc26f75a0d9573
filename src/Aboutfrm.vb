''' <summary>
''' Shows the application title and version in Label1 on load.
''' </summary>
Public Class Aboutfrm

    Private Sub Aboutfrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Label1.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString

    End Sub
End Class
