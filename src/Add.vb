''' <summary>
''' Adds a typed address as a favourite in three places at once: the editor's list, the saved
''' Bookmarks_Menu setting and the browser's favourites drop-down. An empty box only shows a message
''' and leaves the window open.
''' </summary>
Public Class Add

    'OK Button
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text = "" Then
            MessageBox.Show("You have to write an address to add!", "Add Custom", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            BookmarksEdit.lstBookmarks.Items.Add(TextBox1.Text)
            My.Settings.Bookmarks_Menu.Add(TextBox1.Text)
            Form1.tsBtnBookmarks.DropDownItems.Add(TextBox1.Text)
            Me.Close()
        End If
    End Sub

    'Cancel Button
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
