' Runs the main window of a tabbed web browser. Each TabPage holds one ExtendedWebBrowser, and the
' code always finds it at Controls(0) of the selected page. Every browser made here gets three
' handlers: Loading hands listed file downloads to Form6, Done blocks listed sites, records
' history and refreshes the address bar, caption and favicon, and NewWind opens popups as new
' tabs. Lasting state lives in My.Settings, while text boxes on the SearchSite form act as shared
' string flags for tab mode, window state and the chosen search provider. FormClosing and ENDS
' persist those flags and then end the process with End.
Imports System
Imports EWebBrowser
Imports System.Uri
Imports System.Net
Imports System.IO
Imports System.Drawing
Imports System.ComponentModel
Imports System.IO.File
Imports System.Drawing.Printing
Imports System.Drawing.Image
Imports System.Drawing.Bitmap
Imports Microsoft.VisualBasic
Public Class Form1
    ''' <summary>
    ''' Holds the number of open tabs. New tabs are appended at index Count, so SelectTab(tabCount) lands
    ''' on the page just added only while tabCount still counts the tabs before the add.
    ''' </summary>
    Dim tabCount As Integer = 0
    ''' <summary>
    ''' These option fields are read from My.Settings once, when the form instance is built, so a
    ''' setting changed later in this run does not affect them.
    ''' </summary>
    Dim loadFavoritesOnLoad As Boolean = My.Settings.Bookmarks_AutoLoad
    Dim loadHistoryOnLoad As Boolean = My.Settings.History_Load
    Dim loadhomepageOnLoad As Boolean = My.Settings.HomepageLoad
    Dim stopLogo As Boolean = True
    Dim loadsearchOnLoad As Boolean = My.Settings.SearchLoad
    Dim loadWindowStateOnLoad As Boolean = My.Settings.WindowStateLoad
    Dim CHLoad As Boolean = My.Settings.CHLoad
    Private WithEvents web As ExtendedWebBrowser
    Dim ew As New ExtendedWebBrowser
    Declare Function GetAsyncKeyState Lib "user32.dll" (ByVal vKey As Integer) As UShort
    Private Sub Download(sender As Object, e As WebBrowserNavigatingExtendedEventArgs)

    End Sub
    Private Sub WebBrowser_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)


    End Sub
    Private Sub WebBrowser_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs)

        ' Reads from the selected tab, not the sender, so an event from a background browser would
        ' relabel the visible tab.
        TabControl1.SelectedTab.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).DocumentTitle
        addressTxt.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Url.ToString()
        TPB1.Style = System.Windows.Forms.ProgressBarStyle.Blocks
        TL1.Text = "Ready"
    End Sub

    Private Sub WebBrowser_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs)
        ' Marquee style runs without a value, so the status strip shows activity until a
        ' completion handler switches it back to Blocks.
        TPB1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        TL1.Text = "Loading..."

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Acts on the browser of the selected tab only. Other tabs keep their own history.
        CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).GoBack()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).GoForward()

    End Sub

    Private Sub Button1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button1.DragOver

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Refresh()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' The strip is reset here directly, so Stop shows "Done" without waiting for a completion
        ' event.
        CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Stop()

        TPB1.Style = System.Windows.Forms.ProgressBarStyle.Blocks
        TL1.Text = "Done"
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

    Private Sub addressTxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub addressTxt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' Enter is routed through Button5, so the address box and the Go button share one
            ' navigation path.
            Button5.PerformClick()
        End If
    End Sub

    Private Sub addressTxt_MouseCaptureChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Any exception from Navigate is swallowed, so a bad address leaves the current page and
        ' the status strip as they are.
        Try
            ' The typed text is passed unchanged, so the browser alone decides how a string
            ' without a scheme is read.
            CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate(addressTxt.Text)


        Catch ex As Exception

        End Try


    End Sub

    Private Sub Form1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver


    End Sub

    Private Sub Form1_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is refused by default and is only allowed again inside the save branch below,
        ' just before End.
        e.Cancel = True
        ' With more than one tab open, the "1" flag in SearchSite.TextBox5 skips the save-and-exit
        ' branch and shows the Tabs form instead. Button7 sets the flag back to "0" once a single
        ' tab remains.
        If TabControl1.TabPages.Count <> 1 Then
            SearchSite.TextBox5.Text = "1"
            Tabs.Show()
        End If

        If SearchSite.TextBox5.Text = "0" Then
            ' Every branch adds the same value, so the current provider key is appended whenever
            ' any provider option is checked. Form1_Load keeps only the last entry of the list.
            If Settings.RadioButton1.Checked = True Then
                My.Settings.Search.Add(SearchSite.TextBox1.Text)
            ElseIf Settings.RadioButton2.Checked = True Then
                My.Settings.Search.Add(SearchSite.TextBox1.Text)
            ElseIf Settings.RadioButton3.Checked = True Then
                My.Settings.Search.Add(SearchSite.TextBox1.Text)
            ElseIf Settings.RadioButton4.Checked = True Then
                My.Settings.Search.Add(SearchSite.TextBox1.Text)
            ElseIf Settings.RadioButton5.Checked = True Then
                My.Settings.Search.Add(SearchSite.TextBox1.Text)
            ElseIf Settings.RadioButton6.Checked = True Then
                My.Settings.Search.Add(SearchSite.TextBox1.Text)
            ElseIf Settings.RadioButton7.Checked = True Then
                My.Settings.Search.Add(SearchSite.TextBox1.Text)
            ElseIf Settings.RadioButton8.Checked = True Then
                My.Settings.Search.Add(SearchSite.TextBox1.Text)
            ElseIf Settings.RadioButton9.Checked = True Then
                My.Settings.Search.Add(SearchSite.TextBox1.Text)

            End If
            ' "01" marks a maximized window. It is also set by Form1_MaximizedBoundsChanged.
            If Me.WindowState = FormWindowState.Maximized Then
                SearchSite.TextBox3.Text = "01"

            End If
            If Me.WindowState <> FormWindowState.Maximized Then

            End If

            My.Settings.SL = Location
            ' The size is stored with height and width swapped (Height in Width's place).
            ' Form1_Load swaps them back when restoring, so both sides must change together.
            My.Settings.SL2 = New Size(Height, Width)
            ' Appends one entry per exit. On load the loop over WindowState keeps only the last,
            ' so a list ending in "1" reopens maximized.
            If Me.WindowState = FormWindowState.Maximized And SearchSite.TextBox3.Text = "01" Then

                SearchSite.TextBox4.Text = "1"
                My.Settings.WindowState.Add("1")


            ElseIf Me.WindowState = FormWindowState.Minimized Or Me.WindowState = FormWindowState.Normal Then
                SearchSite.TextBox4.Text = "0"
                My.Settings.WindowState.Add("0")

            End If

            ' With ClearHist set, both history lists are emptied before saving, so neither the
            ' history form nor the address dropdown is refilled next run.
            If My.Settings.ClearHist = True Then

                My.Settings.History.Clear()
                My.Settings.ComboHistory.Clear()

            ElseIf My.Settings.ClearHist = False Then

            End If

            ' Save must come before End, because End terminates the process at once and skips any
            ' later form events.
            My.Settings.Save()
            e.Cancel = False
            End
        ElseIf SearchSite.TextBox5.Text = "1" Then
        End If


    End Sub

    Private Sub Form1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    End Sub

    Private Sub Form1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Leave
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim te As New ExtendedWebBrowser
        ' SearchSite is shown first because its text boxes hold the flags read below.
        ' SearchSite.TextBox4 and SearchSite.TextBox1 are filled from settings here and read later
        ' in this method.
        SearchSite.Show()
        ' The SearchLoad option gates both the address dropdown history and the saved search
        ' provider below.
        If loadsearchOnLoad = True Then


            For ss = 0 To My.Settings.ComboHistory.Count - 1
                addressTxt.Items.Add(My.Settings.ComboHistory(ss))

            Next
        End If
        SearchSite.HOME.Text = My.Settings.Homepage
        If SearchSite.TextBox3.Text = "1" Then
            Settings.CheckBox1.Checked = True
        End If

        If loadsearchOnLoad = True Then

            ' Each pass overwrites TextBox1, so the last stored key wins. For example, Search =
            ' {"Google", "Bing"} leaves "Bing", checks RadioButton4 and shows the placeholder
            ' "Bing Search".
            For SS2 = 0 To My.Settings.Search.Count - 1
                SearchSite.TextBox1.Text = My.Settings.Search(SS2)

            Next

        End If
        ' Keys must match exactly, including case. An unknown key checks no option and leaves the
        ' search box text unchanged.
        If SearchSite.TextBox1.Text = "Google" Then
            Settings.RadioButton1.Checked = True

            ' These placeholder strings must stay identical to the list in TextBox1_Click, or
            ' clicking the box will no longer clear them.
            TextBox1.Text = "Google Search"
        ElseIf SearchSite.TextBox1.Text = "YouTube" Then
            Settings.RadioButton2.Checked = True
            TextBox1.Text = "YouTube Search"

        ElseIf SearchSite.TextBox1.Text = "Yahoo" Then
            Settings.RadioButton3.Checked = True
            TextBox1.Text = "Yahoo Search"

        ElseIf SearchSite.TextBox1.Text = "Bing" Then
            Settings.RadioButton4.Checked = True
            TextBox1.Text = "Bing Search"

        ElseIf SearchSite.TextBox1.Text = "Aol" Then
            Settings.RadioButton5.Checked = True
            TextBox1.Text = "Aol Search"

        ElseIf SearchSite.TextBox1.Text = "Ebay" Then
            Settings.RadioButton6.Checked = True
            TextBox1.Text = "Ebay Search"
        ElseIf SearchSite.TextBox1.Text = "CNET" Then
            Settings.RadioButton7.Checked = True
            TextBox1.Text = "Download.com Search"
        ElseIf SearchSite.TextBox1.Text = "Pedia" Then
            Settings.RadioButton8.Checked = True
            TextBox1.Text = "Wikipedia Search"
        ElseIf SearchSite.TextBox1.Text = "Ask" Then
            Settings.RadioButton9.Checked = True
            TextBox1.Text = "Ask.com Search"

        End If
        Settings.HOME.Text = "http://www.velretec.com/"


        addressTxt.ForeColor = My.Settings.Color

        ' A stored homepage in the bare-host form is rewritten to the www form and saved at once,
        ' so the next run skips this step. Button8 does the same.
        If My.Settings.Homepage = "http://velretec.com/" Then
            Settings.HOME.Text = "http://www.velretec.com/"
            My.Settings.Homepage = "http://www.velretec.com/"
            My.Settings.Save()

        End If
        If My.Settings.Homepage <> "http://velretec.com/" Then


        End If
        Settings.HOME.Text = My.Settings.Homepage


        ' On an empty TabControl the first added page becomes the selected one, which is why
        ' SelectedTab can be used right after the add without SelectTab.
        TabControl1.TabPages.Add("New Page")
        te.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(te)

        ' Every tab's browser must get these three handlers. Done and Loading update the selected
        ' tab's UI, while Done blocks and records the page of the browser that sent it.
        AddHandler te.NavigatingExtended, AddressOf Loading
        AddHandler te.DocumentCompleted, AddressOf Done
        AddHandler te.NewWindowExtended, AddressOf NewWind
        tabCount += 1

        CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate(SearchSite.HOME.Text)
        ' Runs once the first tab exists, so the saved zoom is applied to it; the stored
        ' ZoomInteger is written back with the same value.
        ZoomInt()


        If loadFavoritesOnLoad = True Then


            ' Each bookmark string becomes a drop-down item whose Text is the address.
            ' Favorites_DropDownItemClicked later navigates to that Text.
            For ff = 0 To My.Settings.Bookmarks_Menu.Count - 1
                tsBtnBookmarks.DropDownItems.Add(My.Settings.Bookmarks_Menu(ff))
            Next

        End If

        If loadHistoryOnLoad = True Then


            For HOL = 0 To My.Settings.History.Count - 1
                ' History entries go into Form2's list even if Form2 has not been shown yet, so
                ' opening the history later shows them.
                Form2.ListBox1.Items.Add(My.Settings.History(HOL))

            Next

        End If


        If loadWindowStateOnLoad = True Then


            ' Only the last stored entry survives the loop, matching the single value appended per
            ' exit in FormClosing and ENDS.
            For hh = 0 To My.Settings.WindowState.Count - 1
                SearchSite.TextBox4.Text = My.Settings.WindowState(hh)
            Next

        End If
        If SearchSite.TextBox4.Text = "1" Then

            Me.WindowState = FormWindowState.Maximized
            SearchSite.TextBox3.Text = "0"


        ElseIf SearchSite.TextBox4.Text = "0" And Settings.CheckBox1.Checked = True Then

            Me.Location = My.Settings.SL
            ' Swaps the stored pair back: SL2 holds the old Height in its Width slot, so this
            ' passes the real width first.
            Me.Size = New Size(My.Settings.SL2.Height, My.Settings.SL2.Width)

        End If
        If SearchSite.TextBox3.Text = "1" Then
            Me.Location = My.Settings.SL
            Me.Size = New Size(My.Settings.SL2.Height, My.Settings.SL2.Width)

        End If


    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            If TabControl1.TabPages.Count <> 1 Then
                SearchSite.TextBox5.Text = "1"
                ' The browser is stopped before its page is removed, and Dispose then releases the
                ' page together with the browser it contains.
                CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Stop()
                Dim closed As TabPage = TabControl1.SelectedTab
                TabControl1.TabPages.RemoveAt(TabControl1.SelectedIndex)
                closed.Dispose()
                ' After a removal the last remaining tab is selected, not the neighbour of the
                ' closed one.
                TabControl1.SelectTab(TabControl1.TabPages.Count - 1)
                addressTxt.Text = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Url.ToString()

                Me.Text = "VelreTec's Web Browser" & " (" & CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Url.ToString() & ")"

                ' Keeps tabCount equal to the number of tabs after a removal. New-tab code relies on this to
                ' select the page it adds.
                tabCount -= 1

            End If
            Dim uri As Uri
            ' The favicon step runs even when no tab was closed. A relative or malformed address
            ' throws here and falls to the placeholder image in the Catch.
            uri = New Uri(addressTxt.Text)

            ' Only host names get a lookup. IP-address hosts are skipped and the icon images keep
            ' their previous state.
            If uri.HostNameType = UriHostNameType.Dns Then
                ' Asks for the site-root icon over plain http whatever the page's scheme.
                ' GetResponse runs synchronously on the UI thread, so the window waits until the
                ' request finishes or fails.
                Dim faviconurl As String = "http://" + uri.Host + "/favicon.ico"

                Dim request As WebRequest = Net.WebRequest.Create(faviconurl)

                Using response As HttpWebResponse = request.GetResponse()

                    Dim responseStream As Stream = response.GetResponseStream()

                    ' Any failure, such as a network error, a non-success status or data that is
                    ' not an image, throws into the Catch, which shows PictureBox2 in place of the
                    ' icon.
                    Dim faviconimage As Image = Bitmap.FromStream(responseStream)

                    PictureBox1.Image = faviconimage
                    PictureBox2.Visible = False
                    PictureBox1.Visible = True
                End Using

            End If

        Catch ex As Exception
            PictureBox2.Visible = True
            PictureBox1.Visible = False

        End Try
        If SearchSite.TextBox3.Text = "0" Then
        End If

        ' Once one tab is left the flag returns to "0", which lets FormClosing take its
        ' save-and-exit path.
        If TabControl1.TabPages.Count = 1 Then
            SearchSite.TextBox5.Text = "0"
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Loading_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NewWind(ByVal sender As Object, ByVal e As WebBrowserNewWindowExtendedEventArgs)
        ' Cancelling stops the browser from opening a separate window. The requested address is
        ' loaded into a new tab instead.
        e.Cancel = True

        Try
            Dim te As New ExtendedWebBrowser
            TabControl1.TabPages.Add("New Page")
            ' tabCount still counts the tabs before this add, which is the index of the new page.
            TabControl1.SelectTab(tabCount)
            te.Dock = DockStyle.Fill
            TabControl1.SelectedTab.Controls.Add(te)
            AddHandler te.NavigatingExtended, AddressOf Loading
            AddHandler te.DocumentCompleted, AddressOf Done
            AddHandler te.NewWindowExtended, AddressOf NewWind

            tabCount += 1
            ' e.Url is a string in these extended event args, so it is passed straight to Navigate
            ' and parsed by the Uri constructor below.
            CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate(e.Url)

            Dim uri As Uri
            uri = New Uri(e.Url)

            If uri.HostNameType = UriHostNameType.Dns Then
                Dim faviconurl As String = "http://" + uri.Host + "/favicon.ico"

                Dim request As WebRequest = Net.WebRequest.Create(faviconurl)

                Using response As HttpWebResponse = request.GetResponse()

                    Dim responseStream As Stream = response.GetResponseStream()

                    Dim faviconimage As Image = Bitmap.FromStream(responseStream)

                    PictureBox1.Image = faviconimage
                    PictureBox2.Visible = False
                    PictureBox1.Visible = True
                End Using
            End If


        Catch ex As Exception
            PictureBox2.Visible = True
            PictureBox1.Visible = False

        End Try


    End Sub

    Private Sub Done(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)
        ' Form5 is told about every completion first, including pages that are then blocked.
        Form5.DoneLoading()
        For Each site As String In My.Settings.BlockedSites
            ' Entries are matched as plain substrings of the full address. An entry "example"
            ' blocks any URL containing that text anywhere, including its path and query.
            If (CType(sender, ExtendedWebBrowser).Url.AbsoluteUri.Contains(site)) Then

                ' The page is replaced by the Blocked resource HTML, and Exit Sub skips all
                ' history recording and UI updates for it.
                CType(sender, ExtendedWebBrowser).DocumentText = My.Resources.Blocked


                Exit Sub

            End If


        Next
        Try

            ' Labels come from the selected tab, not from the sender, so a background tab
            ' finishing updates the caption of whichever tab is showing.
            TabControl1.SelectedTab.Text = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).DocumentTitle
            addressTxt.Text = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Url.ToString()

            TPB1.Style = System.Windows.Forms.ProgressBarStyle.Blocks
            TL1.Text = "Done"

            ' Each completion appends a new entry with no duplicate check, both to the dropdown
            ' and to the settings lists that are saved at exit.
            addressTxt.Items.Add(e.Url.ToString)
            My.Settings.ComboHistory.Add(e.Url.ToString)

            Me.Text = "VelreTec's Web Browser" & " (" & CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Url.ToString() & ")"

            Form2.ListBox1.Items.Add(e.Url)

            My.Settings.History.Add(e.Url.ToString)

            Dim uri As Uri
            uri = New Uri(addressTxt.Text)

            If uri.HostNameType = UriHostNameType.Dns Then
                Dim faviconurl As String = "http://" + uri.Host + "/favicon.ico"

                Dim request As WebRequest = Net.WebRequest.Create(faviconurl)

                Using response As HttpWebResponse = request.GetResponse()

                    Dim responseStream As Stream = response.GetResponseStream()

                    Dim faviconimage As Image = Bitmap.FromStream(responseStream)

                    PictureBox1.Image = faviconimage
                    PictureBox2.Visible = False
                    PictureBox1.Visible = True
                End Using
            End If

        Catch ex As Exception
            PictureBox2.Visible = True
            PictureBox1.Visible = False

        End Try
        ' Marks in SearchSite that a page has completed. This line is reached only when the page
        ' was not blocked, even if the favicon fetch failed.
        SearchSite.TextBox2.Text = "1"

    End Sub

    Private Sub Loading(ByVal sender As Object, ByVal e As WebBrowserNavigatingExtendedEventArgs)

        ' A new Form6 is built for every navigation event, but it is shown only when an extension
        ' matches.
        Dim Form6 As New Form6

        TPB1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        TL1.Text = "Loading..."
        For Each file In My.Settings.File
            ' Matching is a plain suffix test on the address. For "a.zip" with entries "zip" and
            ' ".zip" both match: navigation is cancelled, and the last match sets the filter and
            ' My.Settings.CurrentFile.
            If e.Url.EndsWith(file) Then
                e.Cancel = True


                Form6.Show()

                Form6.Label1.Text = e.Url
                ' Builds the save dialog filter as "<entry> files|<entry>". For "zip" this gives
                ' "zip files|zip".
                Form6.SaveFileDialog1.Filter = file + " files|" + file
                My.Settings.CurrentFile = file

            End If

        Next
    End Sub

    Private Sub TabControl1_ChangeUICues(ByVal sender As System.Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles TabControl1.ChangeUICues
    End Sub

    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click

        Try
            ' Clicking a tab refreshes the address box, caption and favicon from that tab's
            ' browser. A tab whose Url is still Nothing throws here, and the Catch shows the
            ' placeholder icon.
            addressTxt.Text = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Url.ToString()

            Me.Text = "VelreTec's Web Browser" & " (" & CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Url.ToString() & ")"
            Dim uri As Uri
            uri = New Uri(addressTxt.Text)

            If uri.HostNameType = UriHostNameType.Dns Then
                Dim faviconurl As String = "http://" + uri.Host + "/favicon.ico"

                Dim request As WebRequest = Net.WebRequest.Create(faviconurl)

                Using response As HttpWebResponse = request.GetResponse()

                    Dim responseStream As Stream = response.GetResponseStream()

                    Dim faviconimage As Image = Bitmap.FromStream(responseStream)

                    PictureBox1.Image = faviconimage
                    PictureBox2.Visible = False
                    PictureBox1.Visible = True
                End Using

            End If

        Catch ex As Exception
            PictureBox2.Visible = True
            PictureBox1.Visible = False

        End Try
    End Sub

    Private Sub TabControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TabControl1.KeyDown


    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If My.Settings.Homepage = "http://velretec.com/" Then
            My.Settings.Homepage = "http://www.velretec.com/"
            My.Settings.Save()

        End If
        If My.Settings.Homepage <> "http://velretec.com/" Then


        End If


        ' Navigation happens only when the HomepageLoad option was set when the form was built.
        If loadhomepageOnLoad = True Then

            For zz = 0 To My.Settings.Homepage.Count - 1

                CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate(My.Settings.Homepage)

            Next
        End If

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            ' SearchSite.TextBox1 holds the provider key restored in Form1_Load. A key matching no
            ' branch does nothing.
            If SearchSite.TextBox1.Text = "YouTube" Then

                ' WebUtility.UrlEncode escapes the query, so "cat videos" is sent as "cat+videos"
                ' and characters such as & cannot break the query string.
                CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate("http://www.youtube.com/results?search_query=" & WebUtility.UrlEncode(TextBox1.Text) & "&search_type=&aq=-1&oq=")

            ElseIf SearchSite.TextBox1.Text = "Google" Then


                CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate("http://www.google.com/search?hl=en&q=" & WebUtility.UrlEncode(TextBox1.Text) & "&btnG=Google+Search")

            ElseIf SearchSite.TextBox1.Text = "Yahoo" Then

                CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate("http://search.yahoo.com/search?p=" & WebUtility.UrlEncode(TextBox1.Text) & "&btnY=Yahoo+Search")

            ElseIf SearchSite.TextBox1.Text = "Bing" Then

                CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate("http://www.bing.com/search?q=" & WebUtility.UrlEncode(TextBox1.Text) & "&qs=ds&form=QBRE&filt=all")

            ElseIf SearchSite.TextBox1.Text = "Aol" Then

                CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate("http://search.aol.com/aol/search?s_it=searchbox.webhome&v_t=na&q=" & WebUtility.UrlEncode(TextBox1.Text))

            ElseIf SearchSite.TextBox1.Text = "Ebay" Then

                CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate("http://www.ebay.com/sch/i.html?_nkw=" + WebUtility.UrlEncode(TextBox1.Text) + "&_armrs=1&_from=&_ipg=")


            ElseIf SearchSite.TextBox1.Text = "CNET" Then

                CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate("http://download.cnet.com/1770-20_4-0.html?query=" + WebUtility.UrlEncode(TextBox1.Text) + "&platformSelect=Windows&tag=srch&searchtype=downloads&filterName=platform%3DWindows&filter=platform%3DWindows")

            ElseIf SearchSite.TextBox1.Text = "Pedia" Then

                CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate("http://en.wikipedia.org/wiki/Special:Search?search=" + WebUtility.UrlEncode(TextBox1.Text))

            ElseIf SearchSite.TextBox1.Text = "Ask" Then


                CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate("http://www.ask.com/web?q=" + WebUtility.UrlEncode(TextBox1.Text) + "&search=&qsrc=364&o=0&l=dir")


            End If

        Catch ex As Exception
            MessageBox.Show("Search error... Please restart the program", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        ' The box is cleared only when it still shows one of the exact placeholder strings set in
        ' Form1_Load, so text the user typed is kept.
        If TextBox1.Text = "Google Search" Or TextBox1.Text = "YouTube Search" Or TextBox1.Text = "Yahoo Search" Or TextBox1.Text = "Bing Search" Or TextBox1.Text = "Aol Search" Or TextBox1.Text = "Ebay Search" Or TextBox1.Text = "Download.com Search" Or TextBox1.Text = "Wikipedia Search" Or TextBox1.Text = "Ask.com Search" Then
            TextBox1.Text = ""
        End If
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter runs the same search as the search button.
            Button9.PerformClick()
        End If
    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged


    End Sub


    Private Sub TC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AddToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ShowHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHistoryToolStripMenuItem.Click


        Form2.Show()
    End Sub

    Private Sub WhatITriedToMakeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MessageBox.Show("I tried to create some more stuff to my Web browser... For example: Favorite Menu", "What i tried to create!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

    End Sub

    Private Sub InformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Browser_ProgressChange(ByVal Progress As Long, ByVal ProgressMax As Long)
        On Error Resume Next
        If Progress = -1 Then
            TPB1.Value = 100
        End If
        TL1.Text = "Done"
        TPB1.Visible = False
        If (Progress > 0) And (ProgressMax > 0) Then
            TPB1.Visible = True
            ' Scales to a percentage: Progress 50 of ProgressMax 200 gives 25. On Error Resume
            ' Next skips any assignment the bar rejects as out of range.
            TPB1.Value = (Progress * 100) / ProgressMax
        End If
    End Sub

    Private Sub AddThisPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim BWOnTabOpen As New ExtendedWebBrowser

        'This adds the link to a setting that will be used to load it
        My.Settings.Bookmarks_Menu.Add(BWOnTabOpen.Url.AbsoluteUri)
        tsBtnBookmarks.DropDownItems.Add(BWOnTabOpen.Url.AbsoluteUri)
        'This adds the link to the favorites menu when the user adds it to the menu
    End Sub

    Private Sub Favorites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnBookmarks.Click
        'This handles what happens when you click on one of the items on the Favorites menu
        'Nothing gets coded here
    End Sub

    Private Sub Favorites_DropDownItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tsBtnBookmarks.DropDownItemClicked
        'This opens the URL in the favorites menu when the user clicks it
        Select Case e.ClickedItem.Name


            ' These are the fixed entries of the favorites menu, so clicks on them do not
            ' navigate. Every other item is a bookmark whose Text is its address.
            Case "Edit Favorites", "EditFavoritesToolStripMenuItem", "tsMnuOpenNew", "tsMnuManualAdd", "tsMnuManualLoad", "VelreTec"

            Case Else

                addressTxt.Text = e.ClickedItem.Text
                'This passes the text into the textbox
                Button5.PerformClick()
                ' Navigate returns before the page loads, so this caption shows the browser's Url
                ' at that moment. Done sets the caption again when the page completes.
                Me.Text = "VelreTec's Web Browser" & " (" & CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Url.ToString() & ")"
        End Select
    End Sub

    Private Sub EditFavoritesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditFavoritesToolStripMenuItem.Click

        BookmarksEdit.Show(Me)


    End Sub

    Private Sub BW1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

    End Sub

    Private Sub Form1_MaximizedBoundsChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MaximizedBoundsChanged

        ' "01" is the maximized marker that FormClosing and ENDS test before storing window state
        ' "1".
        SearchSite.TextBox3.Text = "01"



    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
    End Sub

    Private Sub Browser_KeyDown()

    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click


        Settings.Show()

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Sets a sizable border and a normal window, so the user can resize the window again.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        AboutBox1.Show()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BookmarksEdit.Close()
        Form2.Close()
        Form3.Close()
        Form4.Close()
        Settings.Close()
        ' The other forms are closed first so that their own close handlers run, and End then
        ' stops the process.
        AboutBox1.Close()
        End

    End Sub

    Private Sub HttpwwwvelreteccomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HttpwwwvelreteccomToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate("http://www.velretec.com/")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Try
            Dim te As New ExtendedWebBrowser
            TabControl1.TabPages.Add("New Page")
            ' Uses the same index rule as NewWind. If tabCount and the page count ever differ, the
            ' wrong page is selected and gets the browser.
            TabControl1.SelectTab(tabCount)
            te.Dock = DockStyle.Fill
            TabControl1.SelectedTab.Controls.Add(te)
            AddHandler te.NavigatingExtended, AddressOf Loading
            AddHandler te.DocumentCompleted, AddressOf Done
            AddHandler te.NewWindowExtended, AddressOf NewWind
            tabCount += 1
            ' The new tab starts blank, so the favicon lookup below uses the address still shown
            ' in the address box from the previous tab.
            CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).Navigate("about:blank")


            Dim uri As Uri
            uri = New Uri(addressTxt.Text)

            If uri.HostNameType = UriHostNameType.Dns Then
                Dim faviconurl As String = "http://" + uri.Host + "/favicon.ico"

                Dim request As WebRequest = Net.WebRequest.Create(faviconurl)

                Using response As HttpWebResponse = request.GetResponse()

                    Dim responseStream As Stream = response.GetResponseStream()

                    Dim faviconimage As Image = Bitmap.FromStream(responseStream)

                    PictureBox1.Image = faviconimage
                    PictureBox2.Visible = False
                    PictureBox1.Visible = True
                End Using
            End If


        Catch ex As Exception
            PictureBox2.Visible = True
            PictureBox1.Visible = False
        End Try
    End Sub

    Private Sub ToolStripStatusLabel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel5.Click

    End Sub

    ''' <summary>
    ''' Shared save-and-exit path that uses the default Form1 instance. It records the provider and
    ''' window state like FormClosing, but skips the tab check and the ClearHist step before Save
    ''' and End.
    ''' </summary>
    Public Shared Sub ENDS()

        If Settings.RadioButton1.Checked = True Then
            My.Settings.Search.Add(SearchSite.TextBox1.Text)
        ElseIf Settings.RadioButton2.Checked = True Then
            My.Settings.Search.Add(SearchSite.TextBox1.Text)
        ElseIf Settings.RadioButton3.Checked = True Then
            My.Settings.Search.Add(SearchSite.TextBox1.Text)
        ElseIf Settings.RadioButton4.Checked = True Or Settings.RadioButton5.Checked = True Or Settings.RadioButton6.Checked = True Or Settings.RadioButton7.Checked = True Or Settings.RadioButton8.Checked = True Or Settings.RadioButton9.Checked = True Then
            My.Settings.Search.Add(SearchSite.TextBox1.Text)
        End If
        If Form1.WindowState = FormWindowState.Maximized Then
            SearchSite.TextBox3.Text = "01"
        End If
        If Form1.WindowState <> FormWindowState.Maximized Then

        End If

        My.Settings.SL = Form1.Location
        ' Keeps the same swapped height/width order as FormClosing, so Form1_Load restores both
        ' the same way.
        My.Settings.SL2 = New Size(Form1.Height, Form1.Width)
        If Form1.WindowState = FormWindowState.Maximized And SearchSite.TextBox3.Text = "01" Then

            SearchSite.TextBox4.Text = "1"
            My.Settings.WindowState.Add("1")


        ElseIf Form1.WindowState = FormWindowState.Minimized Or Form1.WindowState = FormWindowState.Normal Then
            SearchSite.TextBox4.Text = "0"
            My.Settings.WindowState.Add("0")

        End If
        My.Settings.Save()
        End
    End Sub

    Private Sub StatusStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

    End Sub

    Public Function Clone() As Form1
        ' MemberwiseClone copies only the fields, so the copy shares the same control objects as
        ' this form.
        Return DirectCast(MemberwiseClone(), Form1)
    End Function
    ''' <summary>
    ''' The handler actually bound to the address box. It sends Enter to the same Go button path as
    ''' addressTxt_KeyDown.
    ''' </summary>
    Private Sub addressTxt_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles addressTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button5.PerformClick()


        End If

    End Sub

    Private Sub addressTxt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addressTxt.SelectedIndexChanged

    End Sub

    Private Enum Exec
        OLECMDID_OPTICAL_ZOOM = 63
        'Sets the zoom factor
    End Enum

    ''' <summary>
    ''' The zoom handlers below pass only OLECMDEXECOPT_PROMPTUSER.
    ''' </summary>
    Private Enum ExecOpt
        OLECMDEXECOPT_DODEFAULT = 0
        OLECMDEXECOPT_PROMPTUSER = 1
        OLECMDEXECOPT_DONTPROMPTUSER = 2
        OLECMDEXECOPT_SHOWHELP = 3
        'This states how to execute the command
    End Enum

    ''' <summary>
    ''' Stores the level before applying it, so the choice is saved even when the browser has no
    ''' ActiveX instance yet and ExecWB fails. oWeb is typed Object, so ExecWB is resolved by late
    ''' binding at run time.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        My.Settings.ZoomInteger = "75"
        My.Settings.Save()
        Try
            Dim oWeb As Object = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).ActiveXInstance
            'This gets the instance of the web browser control
            oWeb.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 75, IntPtr.Zero)
            'This executes the command on the web object
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the 75 percent item, with 25. Each level item differs only in the stored
    ''' string and the value passed to ExecWB.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        My.Settings.ZoomInteger = "25"
        My.Settings.Save()
        Try
            Dim oWeb As Object = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).ActiveXInstance
            'This gets the instance of the web browser control
            oWeb.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 25, IntPtr.Zero)
            'This executes the command on the web object
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        My.Settings.ZoomInteger = "50"
        My.Settings.Save()
        Try
            Dim oWeb As Object = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).ActiveXInstance
            'This gets the instance of the web browser control
            oWeb.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 50, IntPtr.Zero)
            'This executes the command on the web object
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        My.Settings.ZoomInteger = "100"
        My.Settings.Save()
        Try
            Dim oWeb As Object = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).ActiveXInstance
            'This gets the instance of the web browser control
            oWeb.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 100, IntPtr.Zero)
            'This executes the command on the web object
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        My.Settings.ZoomInteger = "200"
        My.Settings.Save()
        Try
            Dim oWeb As Object = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).ActiveXInstance
            'This gets the instance of the web browser control
            oWeb.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 200, IntPtr.Zero)
            'This executes the command on the web object
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        My.Settings.ZoomInteger = "300"
        My.Settings.Save()
        Try
            Dim oWeb As Object = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).ActiveXInstance
            'This gets the instance of the web browser control
            oWeb.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 300, IntPtr.Zero)
            'This executes the command on the web object
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        My.Settings.ZoomInteger = "400"
        My.Settings.Save()
        Try
            Dim oWeb As Object = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).ActiveXInstance
            'This gets the instance of the web browser control
            oWeb.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 400, IntPtr.Zero)
            'This executes the command on the web object
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    Private Sub CustomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        My.Settings.ZoomInteger = "125"
        My.Settings.Save()
        Try
            Dim oWeb As Object = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).ActiveXInstance
            'This gets the instance of the web browser control
            oWeb.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 125, IntPtr.Zero)
            'This executes the command on the web object
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        My.Settings.ZoomInteger = "150"
        My.Settings.Save()
        Try
            Dim oWeb As Object = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).ActiveXInstance
            'This gets the instance of the web browser control
            oWeb.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 150, IntPtr.Zero)
            'This executes the command on the web object
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        My.Settings.ZoomInteger = "175"
        My.Settings.Save()
        Try
            Dim oWeb As Object = CType(TabControl1.SelectedTab.Controls(0), ExtendedWebBrowser).ActiveXInstance
            'This gets the instance of the web browser control
            oWeb.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 175, IntPtr.Zero)
            'This executes the command on the web object
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Turns the stored string into a click on the matching menu item, which saves the value again
    ''' and zooms the selected tab. For example, "125" clicks ToolStripMenuItem9. A value not in the
    ''' list applies no zoom.
    ''' </summary>
    Public Sub ZoomInt()
        If My.Settings.ZoomInteger = "25" Then
            ToolStripMenuItem2.PerformClick()
        End If
        If My.Settings.ZoomInteger = "50" Then
            ToolStripMenuItem3.PerformClick()
        End If
        If My.Settings.ZoomInteger = "75" Then
            ToolStripMenuItem4.PerformClick()
        End If
        If My.Settings.ZoomInteger = "100" Then
            ToolStripMenuItem5.PerformClick()
        End If
        If My.Settings.ZoomInteger = "125" Then
            ToolStripMenuItem9.PerformClick()
        End If
        If My.Settings.ZoomInteger = "150" Then
            ToolStripMenuItem10.PerformClick()
        End If
        If My.Settings.ZoomInteger = "175" Then
            ToolStripMenuItem11.PerformClick()
        End If
        If My.Settings.ZoomInteger = "200" Then
            ToolStripMenuItem6.PerformClick()
        End If
        If My.Settings.ZoomInteger = "300" Then
            ToolStripMenuItem7.PerformClick()
        End If
        If My.Settings.ZoomInteger = "400" Then
            ToolStripMenuItem8.PerformClick()
        End If
    End Sub
End Class
