Imports System.Drawing
Imports System.IO
Imports EWebBrowser
Imports WeldaNor
Imports Xunit

' One test a job of shared/JOBS.md, each through the program's own forms as its start joins them.
Public Class JobTests
    Implements IClassFixture(Of Windows)

    <Fact>
    Public Sub StartOpensOneTabOnTheHomePageAndRevealsTheWindow()
        ' Run executes the body on the program's UI thread and rethrows any failure, so a failed
        ' Assert inside still fails the test.
        Run(Sub()
                ' FirstStart serves only a page titled Home and waits for opacity 1, which the
                ' first finished page sets.
                Dim browser = FirstStart()
                Assert.Equal(1, browser.TabControl1.TabPages.Count)
                ' The tab takes the finished page's title, here the Home served at /.
                Assert.Equal("Home", browser.TabControl1.SelectedTab.Text)
                Assert.Equal(Site, browser.addressTxt.Text)
                Assert.Equal(1.0, browser.Opacity)
            End Sub)
    End Sub

    <Fact>
    Public Sub GoLoadsTheAddressIntoTheSelectedTab()
        Run(Sub()
                Dim browser = FirstStart()
                ' A page added after the start is served at once, because the server looks the
                ' path up on each request.
                Page("/two", "Second Page")
                browser.addressTxt.Text = Site & "two"
                browser.Button5.PerformClick()
                ' TL1 reads Loading... straight after the click, since the page is fetched on a
                ' worker thread and finishes only through a posted callback.
                Assert.Equal("Loading...", browser.TL1.Text)
                WaitFor(Function() browser.TL1.Text = "Done")
                Assert.Equal("Second Page", browser.TabControl1.SelectedTab.Text)
                Assert.Equal(Site & "two", browser.addressTxt.Text)
                ' The window title wraps the current address in parentheses after the program's
                ' name.
                Assert.Equal("VelreTec's Web Browser (" & Site & "two)", browser.Text)
                browser.addressTxt.Text = Site
                ' Enter in the address box navigates as Button5 does; Raise calls the protected
                ' OnKeyDown just as a key press would.
                Raise(browser.addressTxt, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                WaitFor(Function() browser.TabControl1.SelectedTab.Text = "Home")
            End Sub)
    End Sub

    <Fact>
    Public Sub BackAndForwardMoveThroughTheTabsPages()
        Run(Sub()
                Dim browser = FirstStart()
                Page("/two", "Second Page")
                ' Go waits until the engine's Url matches and TL1 reads Done, so the next click
                ' starts from a finished load.
                Go(browser, Site & "two")
                ' Button1 goes back and Button2 forward; each move loads asynchronously, so the
                ' test waits on the address box.
                browser.Button1.PerformClick()
                WaitFor(Function() browser.addressTxt.Text = Site)
                browser.Button2.PerformClick()
                WaitFor(Function() browser.addressTxt.Text = Site & "two")
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateLoadsThePageAgainAndStopDropsAPendingLoad()
        Run(Sub()
                Dim browser = FirstStart()
                ' Changing the page at / and pressing Button3 reloads the current page, so the new
                ' title Changed shows.
                Page("/", "Changed")
                browser.Button3.PerformClick()
                WaitFor(Function() browser.TabControl1.SelectedTab.Text = "Changed")
                Page("/two", "Second Page")
                Page("/three", "Third Page")
                browser.addressTxt.Text = Site & "two"
                browser.Button5.PerformClick()
                ' Button4 right after Button5 stops the pending load: Stop raises the load
                ' counter, so the fetch of /two is dropped when it completes, and TL1 already
                ' reads Done.
                browser.Button4.PerformClick()
                Assert.Equal("Done", browser.TL1.Text)
                Go(browser, Site & "three")
                ' Back from /three lands on the home page, not on /two, which shows that the
                ' stopped load never joined the tab's pages.
                browser.Button1.PerformClick()
                WaitFor(Function() browser.addressTxt.Text = Site)
            End Sub)
    End Sub

    <Fact>
    Public Sub HomeLoadsTheSavedHomePageOnce()
        Run(Sub()
                Dim browser = FirstStart()
                Page("/two", "Second Page")
                Go(browser, Site & "two")
                ' The history count is taken once /two has loaded; Home followed by /two must then
                ' add exactly two entries, one for each page.
                Dim pages = Forms.Form2.ListBox1.Items.Count
                browser.Button8.PerformClick()
                WaitFor(Function() browser.addressTxt.Text = Site)
                Go(browser, Site & "two")
                Assert.Equal(pages + 2, Forms.Form2.ListBox1.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub SearchLoadsTheEnginesAddressWithTheWords()
        Run(Sub()
                Dim browser = FirstStart()
                ' A click clears the search box, which at start holds the engine's name; the
                ' second click after typing must keep cats for the search.
                Raise(browser.TextBox1, "OnClick", EventArgs.Empty)
                Assert.Equal("", browser.TextBox1.Text)
                browser.TextBox1.Text = "cats"
                Raise(browser.TextBox1, "OnClick", EventArgs.Empty)
                Raise(browser.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                WaitFor(Function() browser.TL1.Text = "Done" AndAlso browser.addressTxt.Text <> Site)
                ' With the settings as shipped, plain words go straight into the default engine's
                ' query string.
                Assert.Equal("http://www.google.com/search?hl=en&q=cats&btnG=Google+Search", browser.addressTxt.Text)
                browser.TextBox1.Text = "fish & chips #1"
                browser.Button9.PerformClick()
                ' Button9 searches the same way, and the words are form-encoded: spaces become +,
                ' & becomes %26 and # becomes %23, so they stay inside the q value.
                WaitFor(Function() Engine(browser).Url.AbsoluteUri = "http://www.google.com/search?hl=en&q=fish+%26+chips+%231&btnG=Google+Search")
            End Sub)
    End Sub

    <Fact>
    Public Sub TheChosenEngineSearchesAtOnceAndIsChosenAgainAtTheNextStart()
        Run(Sub()
                Dim browser = FirstStart()
                browser.SettingsToolStripMenuItem.PerformClick()
                ' The radio button's Tag goes into SearchSite.TextBox1, and the next search uses
                ' it without any save.
                Forms.Settings.RadioButton2.PerformClick()
                browser.TextBox1.Text = "cats"
                browser.Button9.PerformClick()
                WaitFor(Function() browser.addressTxt.Text.StartsWith("http://www.youtube.com/results?search_query=cats"))
                ' The test adds the chosen name to the Search setting itself, so the restart shows
                ' how the saved list picks both the radio button and the box's text.
                Saved.Search.Add(Forms.SearchSite.TextBox1.Text)
                Saved.Save()
                browser = Restart()
                Assert.True(Forms.Settings.RadioButton2.Checked)
                Assert.Equal("YouTube Search", browser.TextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheHomePageSetInSettingsIsWhatHomeAndTheNextStartLoad()
        Run(Sub()
                Dim browser = FirstStart()
                Page("/two", "Second Page")
                browser.SettingsToolStripMenuItem.PerformClick()
                Forms.Settings.HOME.Text = Site & "two"
                ' OK saves HOME as the homepage and only hides the settings window.
                Forms.Settings.Button2.PerformClick()
                Assert.False(Forms.Settings.Visible)
                ' Home then loads the new page from the setting, and Restart, which reloads the
                ' saved settings, starts there too.
                browser.Button8.PerformClick()
                WaitFor(Function() browser.addressTxt.Text = Site & "two")
                browser = Restart()
                Assert.Equal(Site & "two", browser.addressTxt.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PlusOpensABlankTabAndMinusClosesTheSelectedOneButNeverTheLast()
        Run(Sub()
                Dim browser = FirstStart()
                ' Button6 opens a second tab, selects it and loads about:blank in it.
                browser.Button6.PerformClick()
                Assert.Equal(2, browser.TabControl1.TabPages.Count)
                Assert.Equal(1, browser.TabControl1.SelectedIndex)
                WaitFor(Function() browser.addressTxt.Text = "about:blank")
                browser.TabControl1.SelectedIndex = 0
                ' A click on the tab control copies the selected tab's address into the address
                ' box and the window title.
                Raise(browser.TabControl1, "OnClick", EventArgs.Empty)
                Assert.Equal(Site, browser.addressTxt.Text)
                Assert.Equal("VelreTec's Web Browser (" & Site & ")", browser.Text)
                ' Button7 closes the selected tab, here the first, and leaves the blank tab
                ' selected; SearchSite.TextBox5 then reads 0.
                browser.Button7.PerformClick()
                Assert.Equal(1, browser.TabControl1.TabPages.Count)
                Assert.Equal("about:blank", browser.addressTxt.Text)
                Assert.Equal("0", Forms.SearchSite.TextBox5.Text)
                ' With a single tab left, Button7 closes nothing.
                browser.Button7.PerformClick()
                Assert.Equal(1, browser.TabControl1.TabPages.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub ANewWindowRequestOpensItsAddressInANewTab()
        Run(Sub()
                Dim browser = FirstStart()
                Page("/two", "Second Page")
                Dim request As New WebBrowserNewWindowExtendedEventArgs(Site & "two")
                ' The engine's new-window request is cancelled, so no separate window opens; its
                ' address loads in a new, selected tab instead.
                Raise(Engine(browser), "OnNewWindowExtended", request)
                Assert.True(request.Cancel)
                Assert.Equal(2, browser.TabControl1.TabPages.Count)
                WaitFor(Function() browser.TabControl1.SelectedTab.Text = "Second Page")
            End Sub)
    End Sub

    <Fact>
    Public Sub FinishedPagesGoToTheHistoryAndComeBackAtTheNextStart()
        Run(Sub()
                Dim browser = FirstStart()
                Page("/two", "Second Page")
                Go(browser, Site & "two")
                ' Each finished page is recorded in three places: Form2's list, the History
                ' setting and the address box's drop-down.
                browser.ShowHistoryToolStripMenuItem.PerformClick()
                Assert.True(Forms.Form2.Visible)
                Assert.Equal({Site, Site & "two"}, Forms.Form2.ListBox1.Items.Cast(Of Object).Select(Function(i) i.ToString()))
                Assert.Equal({Site, Site & "two"}, Saved.History.Cast(Of String))
                Assert.Equal(2, browser.addressTxt.Items.Count)
                Saved.Save()
                browser = Restart()
                ' After saving and restarting, the two saved entries come back and the home page
                ' loaded at start adds a third, in both the list and the drop-down.
                Assert.Equal(3, Forms.Form2.ListBox1.Items.Count)
                Assert.Equal(3, browser.addressTxt.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub FavoritesAreAddedAndRemovedEverywhereAtOnceAndLoadFromTheMenu()
        Run(Sub()
                Dim browser = FirstStart()
                Page("/two", "Second Page")
                browser.EditFavoritesToolStripMenuItem.PerformClick()
                Dim edit = Forms.BookmarksEdit
                ' btnAdd and then AddCustom open the Add window, whose OK writes the address to
                ' the editor list, the setting and the menu together.
                edit.btnAdd.PerformClick()
                edit.AddCustom.PerformClick()
                Forms.Add.TextBox1.Text = Site & "two"
                Forms.Add.Button2.PerformClick()
                Assert.Equal({Site, Site & "two"}, Saved.Bookmarks_Menu.Cast(Of String))
                Assert.Equal(2, edit.lstBookmarks.Items.Count)
                ' The drop-down keeps two items before the favourites. With two favourites the new
                ' one is at index 3, and after the removal the remaining one is at 2.
                Assert.Equal(Site & "two", browser.tsBtnBookmarks.DropDownItems(3).Text)
                edit.lstBookmarks.SelectedIndex = 0
                ' Removing the selected entry drops it from the setting, the editor list and the
                ' menu together.
                edit.btnRemove.PerformClick()
                Assert.Equal({Site & "two"}, Saved.Bookmarks_Menu.Cast(Of String))
                Assert.Equal(1, edit.lstBookmarks.Items.Count)
                Assert.Equal(3, browser.tsBtnBookmarks.DropDownItems.Count)
                ' Clicking a favourite in the drop-down loads its address in the selected tab.
                browser.tsBtnBookmarks.DropDownItems(2).PerformClick()
                WaitFor(Function() browser.TabControl1.SelectedTab.Text = "Second Page")
                Saved.Save()
                browser = Restart()
                Assert.Equal(Site & "two", browser.tsBtnBookmarks.DropDownItems(2).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ABlockedSiteIsReplacedByTheBlockedPageAndNotRecorded()
        Run(Sub()
                Dim browser = FirstStart()
                Page("/very-bad-page", "Bad")
                browser.SettingsToolStripMenuItem.PerformClick()
                Forms.Settings.Button1.PerformClick()
                Forms.BAdd.TextBox1.Text = "bad"
                ' BAdd's OK adds the text to both the settings list and the BlockedSites setting.
                Forms.BAdd.Button2.PerformClick()
                Assert.Contains("bad", Forms.Settings.ListBox1.Items.Cast(Of String))
                Assert.Contains("bad", Saved.BlockedSites.Cast(Of String))
                browser.addressTxt.Text = Site & "very-bad-page"
                browser.Button5.PerformClick()
                ' very-bad-page is blocked by the entry bad, though that entry is only part of the
                ' address. Its text becomes the Blocked resource, and the address stays out of
                ' History.
                WaitFor(Function() Engine(browser).DocumentText = WeldaNor.My.Resources.Blocked)
                Assert.Equal({Site}, Saved.History.Cast(Of String))
                ' A blocked page that finishes in a tab that is not selected is blocked too.
                browser.Button6.PerformClick()
                WaitFor(Function() browser.addressTxt.Text = "about:blank")
                browser.TabControl1.SelectedIndex = 0
                Go(browser, Site)
                browser.addressTxt.Text = Site & "very-bad-page"
                ' Navigating in tab 0 and then switching to tab 1 before the load finishes makes
                ' it complete in a tab that is not selected.
                browser.Button5.PerformClick()
                browser.TabControl1.SelectedIndex = 1
                Dim background = CType(browser.TabControl1.TabPages(0).Controls(0), ExtendedWebBrowser)
                WaitFor(Function() background.DocumentText = WeldaNor.My.Resources.Blocked)
                Assert.DoesNotContain(Site & "very-bad-page", Saved.History.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Public Sub AnAddressEndingInADownloadExtensionOpensTheDownloadWindow()
        Run(Sub()
                Dim browser = FirstStart()
                browser.addressTxt.Text = Site & "file.zip"
                ' An address ending in .zip opens the download window instead of navigating, so
                ' the tab stays on the home page.
                browser.Button5.PerformClick()
                Dim download = Application.OpenForms.OfType(Of Form6)().Single()
                Assert.Equal(Site & "file.zip", download.Label1.Text)
                ' The dialog's filter comes from the extension: .zip gives ".zip files|.zip".
                Assert.Equal(".zip files|.zip", download.SaveFileDialog1.Filter)
                Assert.Equal(Site, Engine(browser).Url.ToString())
            End Sub)
    End Sub

    <Fact>
    Public Sub ZoomZoomsTheSelectedTabAndIsSaved()
        Run(Sub()
                Dim browser = FirstStart()
                ' The engine's Zoom changes only through ExecWB, so this menu item sets 200
                ' percent that way and saves 200 as a string in ZoomInteger.
                browser.ToolStripMenuItem6.PerformClick()
                Assert.Equal(200, Engine(browser).Zoom)
                Assert.Equal("200", Saved.ZoomInteger)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSiteIconShowsWhereTheHostServesOneElseTheBuiltInOne()
        Run(Sub()
                Dim browser = FirstStart()
                ' With no /favicon.ico on the host, PictureBox2, the built-in icon, is showing.
                Assert.True(browser.PictureBox2.Visible)
                Using icon As New Bitmap(16, 16), png As New MemoryStream()
                    icon.Save(png, Imaging.ImageFormat.Png)
                    ' After a valid 16 by 16 PNG is served at /favicon.ico and the page reloads,
                    ' PictureBox1 shows the site's icon instead.
                    Pages("/favicon.ico") = png.ToArray()
                End Using
                browser.Button3.PerformClick()
                WaitFor(Function() browser.PictureBox1.Visible)
                Assert.False(browser.PictureBox2.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClosingWithSeveralTabsAsksAndCancelLeavesTheBrowserOpen()
        Run(Sub()
                Dim browser = FirstStart()
                browser.Button6.PerformClick()
                ' With two tabs, Close opens the Tabs window instead of closing, and
                ' SearchSite.TextBox5 reads 1.
                browser.Close()
                Dim tabs = Forms.Tabs
                Assert.True(tabs.Visible)
                Assert.Equal("1", Forms.SearchSite.TextBox5.Text)
                ' Cancel disposes only the Tabs window; the browser stays visible with both tabs.
                tabs.Button2.PerformClick()
                Assert.True(tabs.IsDisposed)
                Assert.False(browser.IsDisposed)
                Assert.True(browser.Visible)
                Assert.Equal(2, browser.TabControl1.TabPages.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSavedWindowStateComesBackAtTheStart()
        Run(Sub()
                FirstStart()
                Saved.SL = New Point(30, 40)
                Saved.SL2 = New Size(800, 1500)
                ' Adding 0 to WindowState keeps the window normal, so the saved Location and Size
                ' apply.
                Saved.WindowState.Add("0")
                Saved.Save()
                Dim browser = Restart()
                Assert.Equal(New Point(30, 40), browser.Location)
                ' The saved size comes back with its two values swapped: SL2 of 800 by 1500 gives
                ' a window 1500 wide and 800 high.
                Assert.Equal(New Size(1500, 800), browser.Size)
                ' Adding 1 takes the maximizing branch instead, which the test reads through
                ' TextBox3.
                Saved.WindowState.Add("1")
                Saved.Save()
                Restart()
                ' With no window manager X keeps every window normal: the maximizing branch shows in its flag.
                Assert.Equal("0", Forms.SearchSite.TextBox3.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsNameAndVersionAndClosesWithOK()
        Run(Sub()
                Dim browser = FirstStart()
                browser.AboutToolStripMenuItem.PerformClick()
                Dim about = Forms.AboutBox1
                Assert.True(about.Visible)
                ' Label1 joins the product name and the assembly version with one space.
                Assert.Equal("WeldaNor " & GetType(Form1).Assembly.GetName().Version.ToString(), about.Label1.Text)
                about.Button1.PerformClick()
                ' OK both closes and disposes the about box.
                Assert.True(about.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub VelreTecLoadsItsSite()
        Run(Sub()
                Dim browser = FirstStart()
                ' The test server does not serve this site, so the fetch ends in an error page,
                ' but the address box still shows the address.
                browser.HttpwwwvelreteccomToolStripMenuItem.PerformClick()
                WaitFor(Function() browser.addressTxt.Text = "http://www.velretec.com/")
            End Sub)
    End Sub
End Class
