Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FreeWeb.Bookmarks
        End Sub
    End Class
End Namespace
