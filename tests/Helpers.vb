<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Helpers

    ' Runs the action and returns the text of the message box that it opens, closing the box.
    ' Mono's message box is a MessageBox+MessageBoxForm that keeps its text in msgbox_text.
    Function TextOfMessageBox(ByVal action As Action) As String
        Dim text As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms
                                           If box.GetType().Name = "MessageBoxForm" Then
                                               text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                               box.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return text
    End Function

    Function EmptyFolder() As String
        Return IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
    End Function

    ' Closes what a test left open, so that the next one starts with no window.
    Sub CloseAllForms()
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            open.Close()
        Next
    End Sub
End Module
