''' <summary>
''' Asks before a browser with several tabs closes: one button calls Form1.ENDS, and Cancel closes
''' only this window.
''' </summary>
Public Class Tabs

    'Close all Button
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form1.ENDS()
    End Sub

    'Cancel Button
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
