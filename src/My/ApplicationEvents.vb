Namespace My

    Partial Friend Class MyApplication

        ' The Chord Finder window opens beside the keyboard window.
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            a.Show()
        End Sub
    End Class
End Namespace
