Imports System.Net
Imports System.Text
Imports System.Threading
Imports EWebBrowser
Imports WeldaNor

' Starts the program's own forms on one thread, as its start does, and serves its test pages.
Friend Module Browser
    Public Const Site As String = "http://localhost/"
    ' The pages the test server holds, by path; any other path answers 404.
    Public ReadOnly Pages As New Dictionary(Of String, Byte())
    Private ui As Control
    Private server As HttpListener

    Public ReadOnly Property Forms As WeldaNor.My.MyProject.MyForms
        Get
            Return WeldaNor.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Saved As WeldaNor.My.MySettings
        Get
            Return WeldaNor.My.MySettings.Default
        End Get
    End Property

    Public Sub Page(path As String, title As String)
        Pages(path) = Encoding.UTF8.GetBytes("<html><head><title>" & title & "</title></head><body>" & title & "</body></html>")
    End Sub

    ' Runs the action on the program's thread and passes its failure on.
    Public Sub Run(action As Action)
        SyncLock Pages
            If ui Is Nothing Then Begin()
        End SyncLock
        Dim failure As Exception = Nothing
        ui.Invoke(New MethodInvoker(Sub()
                                        Try
                                            action()
                                        Catch ex As Exception
                                            failure = ex
                                        End Try
                                    End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Closes every window of the program without its close events.
    Public Sub CloseAll()
        For Each p In GetType(WeldaNor.My.MyProject.MyForms).GetProperties()
            p.SetValue(Forms, Nothing)
        Next
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
    End Sub

    ' Closes every window, then starts the browser again on the saved settings and waits for its home page.
    Public Function Restart() As Form1
        CloseAll()
        Saved.Reload()
        Dim browser = Forms.Form1
        browser.Show()
        WaitFor(Function() browser.Opacity = 1)
        Return browser
    End Function

    ' A first start: the settings as shipped, with the home page on the test server.
    Public Function FirstStart() As Form1
        Saved.Reset()
        Pages.Clear()
        Page("/", "Home")
        Saved.Homepage = Site
        Saved.Save()
        Return Restart()
    End Function

    Public Function Engine(browser As Form1) As ExtendedWebBrowser
        Return CType(browser.TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser)
    End Function

    ' Goes to the address and waits until the tab has loaded it.
    Public Sub Go(browser As Form1, address As String)
        browser.addressTxt.Text = address
        browser.Button5.PerformClick()
        WaitFor(Function() Engine(browser).Url IsNot Nothing AndAlso Engine(browser).Url.ToString() = address AndAlso browser.TL1.Text = "Done")
    End Sub

    ' Raises an event of a control as its user would, through the control's protected On method.
    Public Sub Raise(control As Object, method As String, e As EventArgs)
        control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ' Lets the program's events run until the condition holds.
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(10)
        Do Until condition()
            If Date.Now > limit Then Throw New TimeoutException("the browser did not get there")
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    Private Sub Begin()
        server = New HttpListener()
        server.Prefixes.Add(Site)
        server.Start()
        Dim serve As New Thread(Sub()
                                    Do
                                        Dim context = server.GetContext()
                                        Dim body As Byte() = Nothing
                                        SyncLock Pages
                                            Pages.TryGetValue(context.Request.Url.AbsolutePath, body)
                                        End SyncLock
                                        If body Is Nothing Then context.Response.StatusCode = 404 Else context.Response.OutputStream.Write(body, 0, body.Length)
                                        context.Response.Close()
                                    Loop
                                End Sub) With {.IsBackground = True}
        serve.Start()
        Dim ready As New ManualResetEvent(False)
        Dim thread As New Thread(Sub()
                                     ui = New Control()
                                     ui.CreateControl()
                                     ready.Set()
                                     Application.Run()
                                 End Sub) With {.IsBackground = True}
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        ready.WaitOne()
    End Sub
End Module

' Closes the program's windows once the tests are done, before Mono finalizes what is left of them.
Public Class Windows
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(AddressOf CloseAll)
    End Sub
End Class
