''' <summary>
''' A dialog whose only action, its button, closes the form.
''' </summary>
Public Class ErrorBox

    Private Sub ErrorBox_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
