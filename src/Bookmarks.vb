Imports System.Windows.Forms
''' <summary>
''' Controls are created in the designer half of this partial class; change the layout there.
''' </summary>
Public Class Bookmarks
    Private Sub book2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles book2.Click
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Bookmarks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


    End Sub
End Class
