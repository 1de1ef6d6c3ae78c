Imports System.Collections.Specialized

''' <summary>Bookmarks are stored and listed by View > Bookmarks; Clear Browsing History clears the ticked kinds.</summary>
Public Class BookmarkTests
    ''' <summary>
    ''' Each test runs on the UI thread through Ui.Run, presses menu items and buttons directly, and
    ''' checks the saved settings lists and the .fw* files under User Data beside the test
    ''' executable. Before changing anything, each test snapshots the lists it touches with Copy and
    ''' saves the files it may lose. Its Finally block closes the forms it opened and puts back
    ''' those snapshots with Restore and file writes, so the next test starts from the same user
    ''' data.
    ''' </summary>
    Private Shared ReadOnly UserData As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "User Data")

    ''' <summary>
    ''' ToArray makes a separate array, so the snapshot stays as it was while the browser edits the
    ''' live collection in place.
    ''' </summary>
    Private Shared Function Copy(list As StringCollection) As String()
        Return list.Cast(Of String)().ToArray()
    End Function

    ''' <summary>
    ''' Clear then AddRange refills the same collection object the settings hold, keeping the saved
    ''' order, rather than replacing it.
    ''' </summary>
    Private Shared Sub Restore(list As StringCollection, items As String())
        list.Clear()
        list.AddRange(items)
    End Sub

    ''' <summary>A normal tab (the + tab button) with the address typed in its bar and Enter.</summary>
    Private Shared Function OpenNormal(address As String) As frmBrowser
        ' The new tab is read as the selected one after the + click. Enter is raised on the
        ' address bar's OnKeyDown directly, so no focus or real key input is needed.
        Program.Click(Program.Window().Addtab)
        Dim tab As frmBrowser = Program.Selected()
        tab.Addressbar.Text = address
        LightningTests.Raise(tab.Addressbar, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Return tab
    End Function

    <Fact>
    Public Sub BookmarksFromBothTabKindsAreListedAndOpenInANewTab()
        ' The pages are served under pages.Root for the test's length and go away when the Using
        ' block ends.
        Using pages As New Pages
            pages("j9normal.html") = "<html><head><title>J9 Normal</title></head><body>normal</body></html>"
            pages("j9light.html") = "<html><head><title>J9 Lightning</title></head><body>lightning</body></html>"
            Ui.Run(Sub()
                       Dim urls = Copy(Program.Settings.BmURL), titles = Copy(Program.Settings.BmTitle)
                       ' The Lightning tab's bookmark button writes a file named after the page
                       ' title whose content is the page address, as the assert below checks.
                       Dim file As String = Path.Combine(UserData, "Bookmarks", "J9 Lightning.fwbook")
                       Dim light = LightningTests.OpenLightning(pages.Root & "j9light.html")
                       Dim normal As frmBrowser = Nothing
                       Try
                           ' The answer is given before each click that brings up a dialog: OK for
                           ' the Lightning button and Yes for the normal tab's Button9.
                           Ui.Answer(DialogResult.OK)
                           light.Button21.PerformClick()
                           Assert.Equal(pages.Root & "j9light.html", IO.File.ReadAllText(file))
                           Program.Window().BookmarkThisTabToolStripMenuItem.PerformClick()
                           normal = OpenNormal(pages.Root & "j9normal.html")
                           Ui.Answer(DialogResult.Yes)
                           normal.Button9.PerformClick()
                           Program.Window().BookmarkThisTabToolStripMenuItem.PerformClick()
                           ' Skip(urls.Length) compares only the entries this test added, in
                           ' order: the menu on the Lightning tab, Button9 on the normal tab, then
                           ' the menu again. The same page bookmarked twice gives two entries.
                           Assert.Equal({pages.Root & "j9light.html", pages.Root & "j9normal.html", pages.Root & "j9normal.html"}, Copy(Program.Settings.BmURL).Skip(urls.Length))
                           Assert.Equal({"J9 Lightning", "J9 Normal", "J9 Normal"}, Copy(Program.Settings.BmTitle).Skip(titles.Length))
                           Program.Window().BookmarksToolStripMenuItem1.PerformClick()
                           Dim list As ListView = Program.Forms.frmBM.ListView1
                           Assert.Contains(list.Items.Cast(Of ListViewItem)(), Function(item) item.Text = pages.Root & "j9normal.html" AndAlso item.SubItems(1).Text = "J9 Normal")
                           ' Opening the Lightning bookmark from the list gives an ordinary
                           ' frmBrowser tab, whose title comes from the loaded page.
                           Dim row = list.Items.Cast(Of ListViewItem)().First(Function(item) item.Text = pages.Root & "j9light.html")
                           row.Selected = True
                           Program.Forms.frmBM.Button6.PerformClick()
                           Dim opened As Form = Program.Selected()
                           Assert.IsType(Of frmBrowser)(opened)
                           Assert.Equal("J9 Lightning", opened.Text)
                           opened.Close()
                       Finally
                           Program.Forms.frmBM.Close()
                           IO.File.Delete(file)
                           Restore(Program.Settings.BmURL, urls)
                           Restore(Program.Settings.BmTitle, titles)
                           light.Close()
                           If normal IsNot Nothing Then normal.Close()
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ClearBrowsingHistoryClearsOnlyTheTickedKinds()
        Ui.Run(Sub()
                   ' Every .fw* file is kept with its text, because the clear below deletes
                   ' history and bookmark files that were there before the test.
                   Dim files = Directory.GetFiles(UserData, "*.fw*", SearchOption.AllDirectories).ToDictionary(Function(f) f, Function(f) IO.File.ReadAllText(f))
                   Dim searches = Copy(Program.Settings.SearchHistory), urls = Copy(Program.Settings.BmURL), titles = Copy(Program.Settings.BmTitle)
                   ' One item of each kind is seeded. The download entry must survive, because the
                   ' Downloads box is left unticked.
                   IO.File.WriteAllText(Path.Combine(UserData, "History", "J11.fwh"), "http://127.0.0.1/")
                   IO.File.WriteAllText(Path.Combine(UserData, "Bookmarks", "J11.fwbook"), "http://127.0.0.1/")
                   Program.Settings.SearchHistory.Add("j11 words")
                   Program.Settings.BmURL.Add("http://127.0.0.1/")
                   Program.Settings.BmTitle.Add("J11")
                   Program.Settings.Downloads.Add("j11 download")
                   Try
                       Program.Window().ClearBrowsingHistoryToolStripMenuItem1.PerformClick()
                       Dim clear As ClearBrowserHistory = Program.Forms.ClearBrowserHistory
                       Assert.True(clear.Visible)
                       ' Button2 shuts the dialog without clearing. The form is then disposed, so
                       ' opening it again from frmBM's Button1 yields a new instance read back
                       ' from Program.Forms.
                       clear.Button2.PerformClick()
                       Assert.True(clear.IsDisposed)
                       Program.Window().BookmarksToolStripMenuItem1.PerformClick()
                       Program.Forms.frmBM.Button1.PerformClick()
                       clear = Program.Forms.ClearBrowserHistory
                       Assert.True(clear.Visible)
                       clear.ClearHistory.Checked = True
                       clear.ClearSearchHistory.Checked = True
                       clear.ClearBookmarks.Checked = True
                       clear.Button1.PerformClick()
                       Assert.Empty(Directory.GetFiles(UserData, "J11.fw*", SearchOption.AllDirectories))
                       Assert.Empty(Program.Settings.SearchHistory)
                       Assert.Empty(Program.Settings.BmURL)
                       Assert.Empty(Program.Settings.BmTitle)
                       Assert.Contains("j11 download", Program.Settings.Downloads.Cast(Of String))
                   Finally
                       Program.Forms.ClearBrowserHistory.Close()
                       Program.Forms.frmBM.Close()
                       ' Deletes the seeded J11 files in case an assert failed before the clear
                       ' ran, then rewrites the saved files.
                       For Each file In Directory.GetFiles(UserData, "J11.fw*", SearchOption.AllDirectories)
                           IO.File.Delete(file)
                       Next
                       For Each kept In files
                           IO.File.WriteAllText(kept.Key, kept.Value)
                       Next
                       Restore(Program.Settings.SearchHistory, searches)
                       Restore(Program.Settings.BmURL, urls)
                       Restore(Program.Settings.BmTitle, titles)
                       ' Downloads had no snapshot here, so only the added entry is taken out.
                       Program.Settings.Downloads.Remove("j11 download")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ClearingAnEmptyKindGoesOnToTheNextTickedKind()
        Ui.Run(Sub()
                   ' The history files are saved and then deleted, so the History kind is empty
                   ' when the clear runs.
                   Dim history = Directory.GetFiles(Path.Combine(UserData, "History"), "*.fwh").ToDictionary(Function(f) f, Function(f) IO.File.ReadAllText(f))
                   Dim downloads = Copy(Program.Settings.Downloads), saved = Copy(Program.Settings.DLsaved)
                   Program.Settings.Downloads.Add("j11 download")
                   Try
                       For Each file In history.Keys
                           IO.File.Delete(file)
                       Next
                       Program.Window().ClearBrowsingHistoryToolStripMenuItem1.PerformClick()
                       Dim clear As ClearBrowserHistory = Program.Forms.ClearBrowserHistory
                       ' History is empty and is ticked ahead of Downloads. An empty Downloads
                       ' list afterwards shows that the clear went on to the next ticked kind.
                       clear.ClearHistory.Checked = True
                       clear.ClearDownloads.Checked = True
                       clear.Button1.PerformClick()
                       Assert.Empty(Program.Settings.Downloads)
                   Finally
                       Program.Forms.ClearBrowserHistory.Close()
                       For Each kept In history
                           IO.File.WriteAllText(kept.Key, kept.Value)
                       Next
                       ' Both download lists are put back from their snapshots, whatever the clear
                       ' did to either.
                       Restore(Program.Settings.Downloads, downloads)
                       Restore(Program.Settings.DLsaved, saved)
                   End Try
               End Sub)
    End Sub
End Class
