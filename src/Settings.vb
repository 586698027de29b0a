''' <summary>
''' Edits the browser's settings. Loading fills ListBox1 with the saved blocked sites, and each
''' engine radio button copies its Tag into SearchSite.TextBox1, where a search reads it at once.
''' The OK button saves the home page typed in HOME.
''' </summary>
Public Class Settings

    Private Sub Settings_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        For Each site As String In My.Settings.BlockedSites
            ListBox1.Items.Add(site)
        Next
    End Sub

    ' Each engine's Tag holds the name that Form1_Load and Button9 compare.
    Private Sub RadioButton_Click(sender As System.Object, e As System.EventArgs) Handles RadioButton1.Click, RadioButton2.Click, RadioButton3.Click, RadioButton4.Click, RadioButton5.Click, RadioButton6.Click, RadioButton7.Click, RadioButton8.Click, RadioButton9.Click
        SearchSite.TextBox1.Text = CType(sender, RadioButton).Tag
    End Sub

    'Add a blocked site Button
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        BAdd.Show()
    End Sub

    'OK Button
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        My.Settings.Homepage = HOME.Text
        My.Settings.Save()
        ' Hide, not Close, keeps the form and its HOME text for the next opening.
        Me.Hide()
    End Sub
End Class
