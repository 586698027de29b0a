Public Class Form5

    ' Form1 is designed unseen; the first finished page reveals it.
    Public Sub DoneLoading()
        Form1.Opacity = 1
        ' Mono rebuilds a window whose ShowInTaskbar changes and raises its Load again, which would open
        ' a second tab, so there the window keeps the taskbar setting of its design.
        If Type.GetType("Mono.Runtime") Is Nothing Then Form1.ShowInTaskbar = True
    End Sub
End Class
