''' <summary>
''' Controls are created in the designer half of this partial class; change the layout there.
''' </summary>
Public Class Bookmarks
    ''' <summary>The page FreeWeb is on, handed on by its start; Nothing when it was started on none.</summary>
    Public CurrentPage As String
    ''' <summary>The saved bookmarks, one a line, as the list shows them: name, " - ", address.</summary>
    Private ReadOnly BookmarksFile As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, "bookmarks.txt")

    ''' <summary>
    ''' Fills the two labels from the first two list entries, and is also called after loading and
    ''' after every save so they stay current.
    ''' </summary>
    Private Sub BookmarksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BookmarksToolStripMenuItem.Click
        book1.Text = EntryName(0)
        book2.Text = EntryName(1)
    End Sub

    Private Function EntryName(ByVal index As Integer) As String
        If bookbox.Items.Count <= index Then Return "empty"
        Dim bookmark As String = bookbox.Items(index)
        Return bookmark.Substring(0, bookmark.LastIndexOf(" - "))
    End Function

    ''' <summary>
    ''' Clearing and then saving leaves an empty bookmarks file behind.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        bookbox.Items.Clear()
        SaveBookmarks()
    End Sub

    Private Sub Bookmarks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A missing file just leaves the list empty on first start.
        If IO.File.Exists(BookmarksFile) Then bookbox.Items.AddRange(IO.File.ReadAllLines(BookmarksFile))
        BookmarksToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The page address serves as both name and address; when CurrentPage is Nothing,
        ' AddBookmark ignores it.
        AddBookmark(CurrentPage, CurrentPage)
    End Sub

    Private Sub addbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addbut.Click
        AddBookmark(TextBox1.Text, TextBox2.Text)
    End Sub

    Private Sub del1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del1.Click
        DeleteBookmark(0)
    End Sub

    Private Sub del2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del2.Click
        DeleteBookmark(1)
    End Sub

    Private Sub AddBookmark(ByVal name As String, ByVal url As String)
        ' In VB, Nothing compares equal to "", so a missing value is skipped too.
        If name = "" OrElse url = "" Then Return
        bookbox.Items.Add(name & " - " & url)
        SaveBookmarks()
    End Sub

    Private Sub DeleteBookmark(ByVal index As Integer)
        ' Indexes past the end are ignored, so clicking del2 with one entry does nothing.
        If bookbox.Items.Count <= index Then Return
        bookbox.Items.RemoveAt(index)
        SaveBookmarks()
    End Sub

    Private Sub SaveBookmarks()
        ' Rewrites the whole file in list order, so the file always matches the list.
        IO.File.WriteAllLines(BookmarksFile, bookbox.Items.Cast(Of String)())
        BookmarksToolStripMenuItem_Click(Me, EventArgs.Empty)
    End Sub
End Class
