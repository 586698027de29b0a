Imports System.Net

''' <summary>
''' Offers to save the address shown in Label1 to a file. The download button asks for a
''' destination, fetches the address there with WebClient and closes the window.
''' </summary>
Public Class Form6

    'Download Button: saves the address in Label1 to the file chosen
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Using client As New WebClient
                    client.DownloadFile(Label1.Text, SaveFileDialog1.FileName)
                End Using
                Me.Close()
            Catch ex As Exception
                ' After a failure the window stays open, so the user can pick another file or
                ' cancel.
                ErrorBox.Show()
            End Try
        End If
    End Sub

    'Cancel Button
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
