' Menu handlers on the main form that act on the page in the selected tab, open tool windows and
' flip feature settings. Page actions read TabControl1.SelectedForm, test whether it is a
' frmBrowser or a frmLightningBrowser, and call the matching member on its first child control by
' late binding. Windows for history, bookmarks, downloads, user info, blocklist, options and
' search history open directly only while EnableFireWebSecure is off. Otherwise they are passed to
' a new FireWeb_Login through openform. Handlers that open a tab first move Addtab once for each
' My.Settings.tabcount entry equal to the current tab count, then add the tab.
Imports Gecko
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        ' With On Error Resume Next, a missing tab or a failing call skips that statement and goes
        ' on, so the handler never raises an error.
        On Error Resume Next
        Dim selectedForm As Form
        selectedForm = TabControl1.SelectedForm
        If TypeOf selectedForm Is frmBrowser Then
            ' SendKeys goes to whatever has focus, so the page control must be focused first or
            ' Ctrl+A would land on another control.
            TabControl1.SelectedForm.Controls.Item(0).Focus()
            SendKeys.Send("^a")
        End If
        ' The frmBrowser branch has no Exit Sub, so control reaches this test as well, which fails
        ' for that form and does nothing.
        If TypeOf selectedForm Is frmLightningBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).SelectAll()
            Exit Sub
        End If
    End Sub

    Private Sub FindOnThisPageToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindOnThisPageToolStripMenuItem1.Click
        On Error Resume Next
        Dim selectedForm As Form
        selectedForm = TabControl1.SelectedForm
        If TypeOf selectedForm Is frmBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).Focus()
            ' Like Select All, this relies on focus so the page control receives the Ctrl+F key
            ' stroke.
            SendKeys.Send("^f")
        End If
        If TypeOf selectedForm Is frmLightningBrowser Then
            TabControl1.SelectedForm.showfindbar()
            Exit Sub
        End If
    End Sub

    Private Sub FullScreenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullScreenToolStripMenuItem1.Click
        ' Full screen is judged only by the border style: Sizable means normal mode, and any other
        ' style, including a fixed one set elsewhere, takes the restore branch.
        If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Me.MenuStrip1.Visible = False
            Addtab.Visible = False
            TabControl1.TabPadLeft = 0
            TabControl1.TabPadRight = 0
            TabControl1.TabMaximumWidth = 0 'This is the Max size the tab will be .. the tabs wills stay this width if you have as many as you like
            TabControl1.TabMinimumWidth = 0 'This is the Min size the tab will be .. the tab bar will get a scroll through if you have too many tabs for the screen
            TabControl1.Height = 0
            ' Only the selected tab's form is told to hide its panel and tool strip; tabs chosen
            ' later keep theirs.
            TabControl1.SelectedForm.Panelvisible(False)
            TabControl1.SelectedForm.ToolStripVisible(False)
            TabControl1.pnlvisible(False)
            ' The border is removed before maximizing, so the maximized window covers the whole
            ' screen.
            WindowState = FormWindowState.Maximized
            Dim msgpop As New MessagePoper
            msgpop.Message.Text = "You have gone full screen."
            msgpop.Show()
        Else
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Me.MenuStrip1.Visible = True
            Addtab.Visible = True
            ' These values must mirror the full-screen branch: padding 5, tab width 200 and height
            ' 28 undo the zeros set there.
            TabControl1.TabPadLeft = 5
            TabControl1.TabPadRight = 5
            ' The 200 here matches the 200-pixel step that the new-tab handlers add to Addtab's X
            ' position.
            TabControl1.TabMaximumWidth = 200 'This is the Max size the tab will be .. the tabs wills stay this width if you have as many as you like
            TabControl1.TabMinimumWidth = 200 'This is the Min size the tab will be .. the tab bar will get a scroll through if you have too many tabs for the screen
            TabControl1.Height = 28
            TabControl1.SelectedForm.Panelvisible(True)
            TabControl1.SelectedForm.ToolStripVisible(True)
            TabControl1.pnlvisible(True)
            WindowState = FormWindowState.Normal
            Dim msgpop As New MessagePoper
            msgpop.Message.Text = "You exited full screen."
            msgpop.Show()
        End If
    End Sub

    Private Sub ManageAddonsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManageAddonsToolStripMenuItem1.Click
        ManageAddons.Show()
    End Sub

    Private Sub HistoryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryToolStripMenuItem1.Click
        ' Same gate as the other protected windows: with security off the form shows at once,
        ' otherwise the login window is shown and given the form to open through openform.
        If My.Settings.EnableFireWebSecure = False Then
            History.Show()
        Else
            Dim fwl As New FireWeb_Login
            fwl.Show()
            fwl.openform = History
        End If
    End Sub

    Private Sub PropertiesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem1.Click
        On Error Resume Next
        Dim selectedForm As Form
        selectedForm = TabControl1.SelectedForm
        If TypeOf selectedForm Is frmBrowser Then
            Properties.Show()
            ' Each label is filled separately, so under On Error Resume Next a member that fails
            ' leaves only its own label unchanged.
            Properties.Label5.Text = TabControl1.SelectedForm.Controls.Item(0).Url.ToString
            Properties.Label6.Text = TabControl1.SelectedForm.Controls.Item(0).DocumentTitle
            Properties.Label7.Text = TabControl1.SelectedForm.Controls.Item(0).EncryptionLevel.ToString
            Properties.Label8.Text = TabControl1.SelectedForm.Controls.Item(0).DocumentType
        End If
        If TypeOf selectedForm Is frmLightningBrowser Then
            ' A Lightning tab shows its own properties dialog, so the Properties form is left
            ' untouched.
            TabControl1.SelectedForm.Controls.Item(0).ShowPageProperties()
        End If
    End Sub

    Private Sub LightningModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LightningModeToolStripMenuItem.Click
        Dim tab As New frmLightningBrowser
        ' Each entry is compared with the tab count before the new tab is added. With tabcount
        ' holding 1, 2 and 3 and two tabs open, only the entry 2 matches, so Addtab moves 200
        ' pixels right once. Non-matching entries add 0 and leave it in place, and a repeated
        ' entry moves it once per copy.
        For Each entry As String In My.Settings.tabcount
            ' Entries are strings converted for the comparison with the integer count, and this
            ' handler has no error trap, so an entry that is not a number raises an error.
            If TabControl1.TabPages.Count <> entry Then
                Addtab.Location = New Point(Addtab.Location.X + 0, Addtab.Location.Y + 0)
            Else
                Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)
            End If
        Next
        TabControl1.TabPages.Add(tab)
    End Sub

    Private Sub UltraModeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraModeToolStripMenuItem1.Click
        ' This second menu item forwards to the first one's Click handlers, so both items behave
        ' the same.
        UltraModeToolStripMenuItem.PerformClick()
    End Sub

    Private Sub LightningModeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LightningModeToolStripMenuItem1.Click
        LightningModeToolStripMenuItem.PerformClick()
    End Sub

    Private Sub CloseTabToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseTabToolStripMenuItem2.Click
        CloseTabToolStripMenuItem1.PerformClick()
    End Sub

    Private Sub DuplicateTabToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DuplicateTabToolStripMenuItem1.Click
        DuplicateTabToolStripMenuItem2.PerformClick()
    End Sub

    Private Sub BookmarkThisTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BookmarkThisTabToolStripMenuItem.Click
        ' BmURL and BmTitle are parallel lists in which one bookmark's URL and title share an
        ' index, so both must be added or removed together. Bookmarking the same page twice adds
        ' two entries.
        ' Url and DocumentTitle are read at runtime by name, so both browser kinds are served.
        My.Settings.BmURL.Add(TabControl1.SelectedForm.Controls.Item(0).Url.ToString)
        My.Settings.BmTitle.Add(TabControl1.SelectedForm.Controls.Item(0).DocumentTitle)
    End Sub

    Private Sub HomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeToolStripMenuItem.Click
        On Error Resume Next
        Dim selectedForm As Form
        selectedForm = TabControl1.SelectedForm
        If TypeOf selectedForm Is frmBrowser Then
            ' Both branches make the same call, so any form in the selected tab navigates to the
            ' stored home page. The type test only ends the handler early.
            TabControl1.SelectedForm.Controls.Item(0).Navigate(My.Settings.Homepage)
            Exit Sub
        End If
        TabControl1.SelectedForm.Controls.Item(0).Navigate(My.Settings.Homepage)
    End Sub

    Private Sub SpeedDialToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedDialToolStripMenuItem1.Click
        Dim tab As New frmBrowser
        For Each entry As String In My.Settings.tabcount
            If TabControl1.TabPages.Count <> entry Then
                Addtab.Location = New Point(Addtab.Location.X + 0, Addtab.Location.Y + 0)
            Else
                Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)
            End If
        Next
        TabControl1.TabPages.Add(tab)
        ' Application.StartupPath has no trailing separator, hence the leading backslash in the
        ' relative path.
        tab.FireWebBrowser.Navigate(Application.StartupPath & "\User Data\Speed Dial\Speed Dial.htm")
    End Sub

    Private Sub SourceToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SourceToolStripMenuItem1.Click
        On Error Resume Next
        Dim selectedForm As Form
        selectedForm = TabControl1.SelectedForm
        If TypeOf selectedForm Is frmBrowser Then
            ViewSource.Show()
            ' The form is shown before its text box is filled; the text is copied once, so later
            ' changes to the page are not reflected.
            ViewSource.RichTextBox1.Text = TabControl1.SelectedForm.Controls.Item(0).DocumentText
            Exit Sub
        End If
        If TypeOf selectedForm Is frmLightningBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).ViewSource()
            Exit Sub
        End If
    End Sub

    Private Sub BookmarksToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BookmarksToolStripMenuItem1.Click
        If My.Settings.EnableFireWebSecure = False Then
            frmBM.Show()
        Else
            Dim fwl As New FireWeb_Login
            fwl.Show()
            fwl.openform = frmBM
        End If
    End Sub

    Private Sub DownloadsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadsToolStripMenuItem1.Click
        If My.Settings.EnableFireWebSecure = False Then
            Downloads.Show()
        Else
            Dim fwl As New FireWeb_Login
            fwl.Show()
            fwl.openform = Downloads
        End If
    End Sub

    Private Sub StopToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem1.Click
        On Error Resume Next
        Dim selectedForm As Form
        selectedForm = TabControl1.SelectedForm
        If TypeOf selectedForm Is frmBrowser Then
            ' As with Home, both paths call Stop the same way, and the type test only returns
            ' early.
            TabControl1.SelectedForm.Controls.Item(0).Stop()
            Exit Sub
        End If
        TabControl1.SelectedForm.Controls.Item(0).Stop()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        On Error Resume Next
        Dim selectedForm As Form
        selectedForm = TabControl1.SelectedForm
        If TypeOf selectedForm Is frmBrowser Then
            ' Older tabs use Refresh and every other form uses Reload, since the two page controls
            ' use different member names for this action.
            TabControl1.SelectedForm.Controls.Item(0).Refresh()
            Exit Sub
        End If
        TabControl1.SelectedForm.Controls.Item(0).Reload()
    End Sub

    Private Sub UserInfoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserInfoToolStripMenuItem1.Click
        If My.Settings.EnableFireWebSecure = False Then
            UserInfo.Show()
        Else
            Dim fwl As New FireWeb_Login
            fwl.Show()
            fwl.openform = UserInfo
        End If
    End Sub

    Private Sub BlocklistToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlocklistToolStripMenuItem.Click
        If My.Settings.EnableFireWebSecure = False Then
            Blocklist.Show()
        Else
            Dim fwl As New FireWeb_Login
            fwl.Show()
            fwl.openform = Blocklist
        End If
    End Sub

    Private Sub OptionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem1.Click
        If My.Settings.EnableFireWebSecure = False Then
            Options.Show()
        Else
            Dim fwl As New FireWeb_Login
            fwl.Show()
            fwl.openform = Options
        End If
    End Sub

    Private Sub HelpToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem2.Click
        Help.Show()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        AboutFireWeb.Show()
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem1.Click
        CheckForUpdates.Show()
    End Sub

    Private Sub SendBugsAndCrashesToQuadeliaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendBugsAndCrashesToQuadeliaToolStripMenuItem.Click
        Crashreporter.Show()
    End Sub

    Private Sub RSSReaderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RSSReaderToolStripMenuItem.Click
        RSS_Show.Show()
    End Sub

    Private Sub ClearBrowsingHistoryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearBrowsingHistoryToolStripMenuItem1.Click
        ClearBrowserHistory.Show()
    End Sub

    Private Sub ImportExportDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportExportDataToolStripMenuItem.Click
        ImportorExport.Show()
    End Sub

    Private Sub SearchHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchHistoryToolStripMenuItem.Click
        If My.Settings.EnableFireWebSecure = False Then
            SearchHistory.Show()
        Else
            Dim fwl As New FireWeb_Login
            fwl.Show()
            fwl.openform = SearchHistory
        End If
    End Sub

    Private Sub RestoreLastSessionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreLastSessionToolStripMenuItem.Click
        RestoreLastSession.Show()
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one has no Handles clause, so it runs only if attached with
    ''' AddHandler.
    ''' </summary>
    Private Sub MultiSearchBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim selectedForm As Form
        selectedForm = TabControl1.SelectedForm
        If TypeOf selectedForm Is frmBrowser Then
            ' Older tabs get only a message; the following test fails for them, so nothing else
            ' happens.
            MsgBox("FireWeb Multi Search only works with Lightning Mode.")
        End If
        If TypeOf selectedForm Is frmLightningBrowser Then
            TabControl1.SelectedForm.showmultisearchbar()
            Exit Sub
        End If
    End Sub

    Private Sub TabControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Load
        ' The whole form is redrawn once the tab control reports it has loaded.
        Me.Refresh()
    End Sub

    Private Sub DownloadManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadManagerToolStripMenuItem.Click
        ' The manager is created and shown before the error trap is set, so a failure here still
        ' raises; failures while reading the page are ignored from the next line on.
        Dim DM As New DownloadManager
        DM.Show()
        On Error Resume Next
        Dim selectedForm As Form
        selectedForm = TabControl1.SelectedForm
        If TypeOf selectedForm Is frmBrowser Then
            ' ListBox1 collects image sources and ListBox2 link targets for both page kinds; a new
            ' manager is made on each click, so lists never carry entries from an earlier page.
            Dim images As HtmlElementCollection = TabControl1.SelectedForm.Controls.Item(0).Document.GetElementsByTagName("IMG")
            Dim links As HtmlElementCollection = TabControl1.SelectedForm.Controls.Item(0).Document.GetElementsByTagName("A")
            For Each elem As HtmlElement In images
                DM.ListBox1.Items.Add(elem.GetAttribute("src"))
            Next
            ' Every anchor tag is listed, including repeats, so the same address can appear more
            ' than once.
            For Each elem As HtmlElement In links
                DM.ListBox2.Items.Add(elem.GetAttribute("href"))
            Next
        End If
        If TypeOf selectedForm Is frmLightningBrowser Then
            ' Lightning pages give their links and images as ready-made collections, so no tag
            ' search is needed, and the lists keep document order.
            For Each link As GeckoHtmlElement In TabControl1.SelectedForm.Controls.Item(0).Document.Links
                DM.ListBox2.Items.Add(link.GetAttribute("href"))
            Next
            For Each image As GeckoHtmlElement In TabControl1.SelectedForm.Controls.Item(0).Document.Images
                DM.ListBox1.Items.Add(image.GetAttribute("src"))
            Next
        End If
    End Sub

    Private Sub FasterNavigatingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FasterNavigatingToolStripMenuItem.Click
        ' Each click inverts the stored flag and reports the new state in a pop-up, so repeated
        ' clicks alternate between on and off.
        If My.Settings.FasterNavigating = True Then
            My.Settings.FasterNavigating = False
            Dim msgpop As New MessagePoper
            msgpop.Message.Text = "You have disabled Faster Navigating."
            msgpop.Show()
        Else
            My.Settings.FasterNavigating = True
            Dim msgpop As New MessagePoper
            msgpop.Message.Text = "You have enabled Faster Navigating.With this You can navigate to URL as you type."
            msgpop.Show()
        End If
    End Sub

    Private Sub FasterSearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FasterSearchToolStripMenuItem.Click
        ' Works the same way as Faster Navigating, flipping the FasterSearch setting.
        If My.Settings.FasterSearch = True Then
            My.Settings.FasterSearch = False
            Dim msgpop As New MessagePoper
            msgpop.Message.Text = "You have disabled Faster Search."
            msgpop.Show()
        Else
            My.Settings.FasterSearch = True
            Dim msgpop As New MessagePoper
            msgpop.Message.Text = "You have enabled Faster Search.With this You can Search as you type."
            msgpop.Show()
        End If
    End Sub

    Private Sub ReopenClosedTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReopenClosedTabToolStripMenuItem.Click
        Dim index As Integer = 0
        ' The shortcut still reaches this item when no tab has been closed.
        If ListBox1.Items.Count = 0 Then Exit Sub
        ' The reopened page always opens in a Lightning tab, whatever kind of tab it was closed
        ' from.
        Dim tab As New frmLightningBrowser
        For Each entry As String In My.Settings.tabcount
            If TabControl1.TabPages.Count <> entry Then
                Addtab.Location = New Point(Addtab.Location.X + 0, Addtab.Location.Y + 0)
            Else
                Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)
            End If
        Next
        TabControl1.TabPages.Add(tab)
        ' This always takes the first entry of ListBox1.
        My.Settings.ReOpenTab = ListBox1.Items(index).ToString
        tab.GeckoWebBrowser1.Navigate(My.Settings.ReOpenTab)
        ' The item is removed only after navigation is started. With A and B listed, A is opened
        ' and B is left for the next click. A failed navigation raises before this point, so the
        ' entry stays.
        ListBox1.SetSelected(index, True)
        ListBox1.Items.Remove(ListBox1.SelectedItem)
    End Sub
End Class
