' Keeps three bookmark lists in step: this form's list box, the saved Bookmarks_Menu setting and
' the main form's bookmarks drop-down. Loading fills the list box from the setting. Add appends
' the address bar's text to all three, and Remove deletes the selected position from all three.
Imports System.Net  'To Verify the URL
Imports System.Net.Sockets

Public Class BookmarksEdit
    Dim url As String
    Dim dialog As DialogResult

    Private Sub btnRemoveAll_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    'CLOSE Button
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub

    'Remove Button
    Private Sub btnRemove_Click(sender As System.Object, e As System.EventArgs) Handles btnRemove.Click
        Try
            Dim index As Integer = lstBookmarks.SelectedIndex
            lstBookmarks.Items.RemoveAt(index)     'List

            My.Settings.Bookmarks_Menu.RemoveAt(index) 'Settings
            ' The drop-down's bookmarks start after two other items, so list position 0 is
            ' drop-down item 2.
            Form1.tsBtnBookmarks.DropDownItems.RemoveAt(index + 2)  'Menubar
        Catch ex As Exception
            ' With nothing selected the index is -1, RemoveAt throws, and this message is shown.
            MessageBox.Show("Select a favorite to remove!", "Favorites VelreTec's Web Browser", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'ADD Button
    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        Try
            Dim host As IPHostEntry = Dns.GetHostEntry(Form1.addressTxt.Text)
        Catch ex1 As SocketException
        Finally
            ' Finally runs whether or not the DNS lookup succeeds, so the address is added either
            ' way.
            lstBookmarks.Items.Add(Form1.addressTxt.Text)
            My.Settings.Bookmarks_Menu.Add(Form1.addressTxt.Text)
            Form1.tsBtnBookmarks.DropDownItems.Add(Form1.addressTxt.Text)
        End Try
    End Sub

    '--BOOKMARKS FORM--
    Private Sub BookmarksEdit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        For i = 0 To My.Settings.Bookmarks_Menu.Count - 1
            lstBookmarks.Items.Add(My.Settings.Bookmarks_Menu(i))
        Next
    End Sub


    Private Sub AddCustom_Click(sender As System.Object, e As System.EventArgs) Handles AddCustom.Click
        Add.Show()
    End Sub

End Class
