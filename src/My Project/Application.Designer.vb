Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FreeWeb.Bookmarks
            If Me.CommandLineArgs.Count > 0 Then Global.FreeWeb.Bookmarks.CurrentPage = Me.CommandLineArgs(0)
        End Sub
    End Class
End Namespace
