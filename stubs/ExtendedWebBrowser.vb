' Stand-in for the ExtendedWebBrowser control and the browser engine under it, which no registry serves and
' which has no engine on these machines. It fetches http, https and file addresses with System.Net and shows
' the document's text plainly in a read-only box; it renders nothing.
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.Threading
Imports System.Windows.Forms

Namespace EWebBrowser

    Public Class WebBrowserNavigatingExtendedEventArgs
        Inherits CancelEventArgs

        Public Sub New(url As String)
            Me.Url = url
        End Sub

        Public ReadOnly Property Url As String
    End Class

    Public Class WebBrowserNewWindowExtendedEventArgs
        Inherits CancelEventArgs

        Public Sub New(url As String)
            Me.Url = url
        End Sub

        Public ReadOnly Property Url As String
    End Class

    Public Class ExtendedWebBrowser
        Inherits Control

        Private ReadOnly box As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
        ' The pages this browser showed, and the index of the one shown now.
        Private ReadOnly pages As New List(Of String)
        Private current As Integer = -1
        ' Counts the loads begun; a load that finishes after a newer one began, or after Stop, is dropped.
        Private loads As Integer

        Public Event NavigatingExtended As EventHandler(Of WebBrowserNavigatingExtendedEventArgs)
        Public Event NewWindowExtended As EventHandler(Of WebBrowserNewWindowExtendedEventArgs)
        Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler

        Public Sub New()
            Controls.Add(box)
        End Sub

        Public Property Url As Uri
        Public Property DocumentTitle As String = ""
        ' The optical zoom in percent, set through ActiveXInstance.ExecWB.
        Public Property Zoom As Integer = 100

        Public Property DocumentText As String
            Get
                Return box.Text
            End Get
            Set(value As String)
                box.Text = value
            End Set
        End Property

        Public ReadOnly Property ActiveXInstance As Object
            Get
                Return Me
            End Get
        End Property

        Public Sub ExecWB(command As Integer, options As Integer, input As Object, output As Object)
            If command = 63 Then
                Zoom = CInt(input)
                box.Font = New Font(Font.FontFamily, Font.Size * Zoom / 100)
                PerformLayout()
            End If
        End Sub

        Public Sub Navigate(address As String)
            If Not address.Contains("://") AndAlso Not address.StartsWith("about:") Then address = "http://" & address
            Load(address, -1)
        End Sub

        Public Sub GoBack()
            If current > 0 Then Load(pages(current - 1), current - 1)
        End Sub

        Public Sub GoForward()
            If current < pages.Count - 1 Then Load(pages(current + 1), current + 1)
        End Sub

        Public Shadows Sub Refresh()
            If current >= 0 Then Load(pages(current), current)
        End Sub

        Public Sub [Stop]()
            loads += 1
        End Sub

        Protected Overridable Sub OnNewWindowExtended(e As WebBrowserNewWindowExtendedEventArgs)
            RaiseEvent NewWindowExtended(Me, e)
        End Sub

        ' Loads the address in the background; index is its place among the pages shown, -1 for a new page.
        Private Sub Load(address As String, index As Integer)
            Dim e As New WebBrowserNavigatingExtendedEventArgs(address)
            RaiseEvent NavigatingExtended(Me, e)
            If e.Cancel Then Return
            loads += 1
            Dim number = loads
            Dim ui = SynchronizationContext.Current
            Dim worker As New Thread(Sub()
                                         Dim text = Fetch(address)
                                         ui.Post(Sub() Completed(number, address, index, text), Nothing)
                                     End Sub) With {.IsBackground = True}
            worker.Start()
        End Sub

        Private Sub Completed(number As Integer, address As String, index As Integer, text As String)
            If number <> loads OrElse IsDisposed Then Return
            If index = -1 Then
                pages.RemoveRange(current + 1, pages.Count - current - 1)
                pages.Add(address)
                index = current + 1
            End If
            current = index
            If Not Uri.TryCreate(address, UriKind.Absolute, Url) Then Url = New Uri("about:blank")
            box.Text = text
            DocumentTitle = Regex.Match(text, "<title>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline).Groups(1).Value.Trim()
            RaiseEvent DocumentCompleted(Me, New WebBrowserDocumentCompletedEventArgs(Url))
        End Sub

        Private Shared Function Fetch(address As String) As String
            If address = "about:blank" Then Return ""
            Try
                Using response = WebRequest.Create(address).GetResponse(), reader As New StreamReader(response.GetResponseStream())
                    Return reader.ReadToEnd()
                End Using
            Catch ex As Exception
                Return "<html><head><title>Cannot display the page</title></head><body>" & address & ": " & ex.Message & "</body></html>"
            End Try
        End Function
    End Class

End Namespace
