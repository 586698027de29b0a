''' <summary>
''' Validates a bare site name typed into TextBox1 and, if it passes, adds it to both the Settings
''' form's list and My.Settings.BlockedSites before closing; Button1 closes without adding anything.
''' </summary>
Public Class BAdd

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text.StartsWith("http://", StringComparison.OrdinalIgnoreCase) Or
    TextBox1.Text.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Or
    TextBox1.Text.StartsWith("http://www.") Or
    TextBox1.Text.StartsWith("www.") Or
    TextBox1.Text.StartsWith("/") Then
            MessageBox.Show("The address is not valid... Make sure to leave out 'http://' and 'www.' For Example: 'youtube.com' or 'mediafire.com'", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            ' Empty text starts with none of the prefixes, so it gets past the first test and is
            ' caught here.
            If TextBox1.Text = "" Then
                MessageBox.Show("You have to write a website to block!", "Block URL", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ElseIf TextBox1.Text <> "" And TextBox1.Text.StartsWith("http://") = False Or
           TextBox1.Text.StartsWith("http://www.") = False Or
           TextBox1.Text.StartsWith("www.") = False Or
           TextBox1.Text.StartsWith("/") = False Then

                ' The entry goes to both the settings list box and the saved BlockedSites.
                Settings.ListBox1.Items.Add(TextBox1.Text)
                My.Settings.BlockedSites.Add(TextBox1.Text)
                ' The form closes only after a successful add; after either message it stays open
                ' so the entry can be corrected.
                Me.Close()

            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
