''' <summary>Drives the Bookmarks window as a user does, under Xvfb; each test starts with no saved bookmarks.</summary>
Public Class BookmarksTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so deleting the saved bookmarks file here gives
    ''' every test an empty start; File.Delete does nothing when the file is absent.
    ''' </summary>
    Public Sub New()
        IO.File.Delete(IO.Path.Combine(Application.UserAppDataPath, "bookmarks.txt"))
    End Sub

    Private Shared Function ShowBookmarks() As FreeWeb.Bookmarks
        Dim window As New FreeWeb.Bookmarks
        window.Show()
        Return window
    End Function

    ''' <summary>
    ''' Fills the name box and the URL box, then clicks Add, as a user saving a bookmark would.
    ''' </summary>
    Private Shared Sub Save(ByVal window As FreeWeb.Bookmarks, ByVal name As String, ByVal url As String)
        window.TextBox1.Text = name
        window.TextBox2.Text = url
        window.addbut.PerformClick()
    End Sub

    ''' <summary>Starts the program as its Main does, on the given command line, and clicks Add current page.</summary>
    Private Shared Function StartAndAddCurrentPage(ByVal ParamArray commandLine As String()) As String()
        Dim shown As String() = Nothing
        ' The handler removes itself first so that later Idle events never click again; Single
        ' throws unless exactly one Bookmarks window is open.
        Dim click As EventHandler =
            Sub()
                RemoveHandler Application.Idle, click
                Dim window As FreeWeb.Bookmarks = Application.OpenForms.OfType(Of FreeWeb.Bookmarks)().Single()
                window.Button1.PerformClick()
                ' The entries are copied into shown before Close, so they are still readable after
                ' Run returns.
                shown = window.bookbox.Items.Cast(Of String)().ToArray()
                window.Close()
            End Sub
        AddHandler Application.Idle, click
        ' Run blocks in the message loop, and the Idle handler does the clicking from inside it.
        Call New FreeWeb.My.MyApplication().Run(commandLine)
        Return shown
    End Function

    <Fact>
    Public Sub SaveShowsTheBookmarkInTheListAndTheMenu()
        Using window = ShowBookmarks()
            Assert.Equal("empty", window.book1.Text)
            Save(window, "Example", "http://example.com/")
            ' A list entry has the form "name - url".
            Assert.Equal({"Example - http://example.com/"}, window.bookbox.Items.Cast(Of String)())
            Assert.Equal({"Example", "empty"}, {window.book1.Text, window.book2.Text})
            ' A name that itself contains " - " still appears whole in the second menu slot.
            Save(window, "Second - one", "http://second.example/")
            Assert.Equal("Second - one", window.book2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWithEmptyNameOrUrlAddsNothing()
        Using window = ShowBookmarks()
            Save(window, "", "http://example.com/")
            Save(window, "Example", "")
            Assert.Empty(window.bookbox.Items)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheEntrysBookmarkAndNothingUnderEmpty()
        Using window = ShowBookmarks()
            Save(window, "One", "http://one.example/")
            Save(window, "Two", "http://two.example/")
            Save(window, "Three", "http://three.example/")
            ' del1 removes the first bookmark and the rest move up, leaving Two in slot 1 and
            ' Three in slot 2.
            window.del1.PerformClick()
            Assert.Equal({"Two", "Three"}, {window.book1.Text, window.book2.Text})
            window.del2.PerformClick()
            Assert.Equal({"Two", "empty"}, {window.book1.Text, window.book2.Text})
            ' Slot 2 now reads "empty", so this second del2 removes nothing and only Two's entry
            ' remains.
            window.del2.PerformClick()
            Assert.Equal({"Two - http://two.example/"}, window.bookbox.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub AddCurrentPageAddsThePageTheProgramWasStartedOn()
        Assert.Equal({"http://example.com/ - http://example.com/"}, StartAndAddCurrentPage("http://example.com/"))
        ' With no command line, the expected entry is still the same example.com page.
        Assert.Equal({"http://example.com/ - http://example.com/"}, StartAndAddCurrentPage())
    End Sub

    <Fact>
    Public Sub ClearRemovesEveryBookmark()
        Using window = ShowBookmarks()
            Save(window, "One", "http://one.example/")
            Save(window, "Two", "http://two.example/")
            window.Button2.PerformClick()
            Assert.Empty(window.bookbox.Items)
            Assert.Equal({"empty", "empty"}, {window.book1.Text, window.book2.Text})
        End Using
        ' A fresh window after Clear still lists nothing, so Clear also empties what is saved.
        Using later = ShowBookmarks()
            Assert.Empty(later.bookbox.Items)
        End Using
    End Sub

    <Fact>
    Public Sub ANewWindowShowsWhatAnEarlierOneSaved()
        Using earlier = ShowBookmarks()
            Save(earlier, "One", "http://one.example/")
            Save(earlier, "Two", "http://two.example/")
            earlier.del1.PerformClick()
        End Using
        ' The later window shows the earlier one's saves with its deletion applied.
        Using later = ShowBookmarks()
            Assert.Equal({"Two - http://two.example/"}, later.bookbox.Items.Cast(Of String)())
            Assert.Equal("Two", later.book1.Text)
        End Using
    End Sub
End Class
