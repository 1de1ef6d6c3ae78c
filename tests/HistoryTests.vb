Imports System.Reflection

''' <summary>History, Search History and Restore Last Session list what was visited and open it again.</summary>
Public Class HistoryTests
    ''' <summary>
    ''' The history files live here. The session test deletes files from this folder so that only
    ''' its own page remains.
    ''' </summary>
    Private Shared ReadOnly HistoryFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "User Data", "History")

    ' Opens a normal tab with the + button and loads the address through its address bar's Go item.
    Private Shared Function Visit(address As String) As frmBrowser
        Program.Click(Program.Window().Addtab)
        Dim tab As frmBrowser = Program.Selected()
        tab.Addressbar.Text = address
        tab.GoToolStripMenuItem.PerformClick()
        Return tab
    End Function

    ''' <summary>
    ''' Calls Control's protected OnKeyDown through reflection, so the control's key handlers see
    ''' the key as if it had been typed.
    ''' </summary>
    Private Shared Sub Press(control As Control, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {New KeyEventArgs(key)})
    End Sub

    <Fact>
    Public Sub HistoryListsAVisitedPageAndOpensIt()
        Using pages As New Pages
            pages("j10.html") = "<html><head><title>J10 Visited</title></head><body>ten</body></html>"
            Ui.Run(Sub()
                       ' Loading the page should add a history entry under its title "J10
                       ' Visited".
                       Dim visited As frmBrowser = Visit(pages.Root & "j10.html")
                       Program.Window().HistoryToolStripMenuItem1.PerformClick()
                       Dim history As History = Program.Forms.History
                       ' Single fails if the title is missing or listed more than once.
                       Dim item As ListViewItem = history.ListView1.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "J10 Visited")
                       Assert.Equal(pages.Root & "j10.html", item.SubItems(1).Text)
                       ' Button1 acts on the selected item, so the item is selected first. It
                       ' should open the page in a new tab.
                       item.Selected = True
                       history.Button1.PerformClick()
                       Dim opened As frmBrowser = Program.Selected()
                       Assert.NotSame(visited, opened)
                       Assert.Equal(pages.Root & "j10.html", opened.FireWebBrowser.Url.ToString())
                       history.Close()
                       opened.Close()
                       visited.Close()
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SearchHistoryListsASearchAndSearchesItAgain()
        Using pages As New Pages
            pages("j10s.html") = "<html><head><title>J10 Results</title></head><body>found</body></html>"
            Ui.Run(Sub()
                       ' The engine and the search history are saved here and put back in the
                       ' Finally block. Meanwhile the engine points at a local page ending in
                       ' "?q=", with the search words added after it.
                       Dim engine As String = Program.Settings.searchengine
                       Dim searches As String() = Program.Settings.SearchHistory.Cast(Of String)().ToArray()
                       Program.Settings.searchengine = pages.Root & "j10s.html?q="
                       Try
                           Program.Click(Program.Window().Addtab)
                           Dim tab As frmBrowser = Program.Selected()
                           tab.SearchBar.Text = "tenth words"
                           ' Enter in the search bar runs the search, which should also record it
                           ' in the search history.
                           Press(tab.SearchBar, Keys.Enter)
                           Program.Window().SearchHistoryToolStripMenuItem.PerformClick()
                           Dim window As SearchHistory = Program.Forms.SearchHistory
                           ' This Assert.Single overload requires exactly one item equal to "tenth
                           ' words".
                           Assert.Single(window.ListBox1.Items.Cast(Of String)(), "tenth words")
                           window.ListBox1.SelectedItem = "tenth words"
                           window.Button1.PerformClick()
                           Dim again As frmBrowser = Program.Selected()
                           Assert.NotSame(tab, again)
                           Assert.Equal("J10 Results", again.FireWebBrowser.DocumentTitle)
                           ' Two requests are expected: the first search and the repeat from the
                           ' history window. The predicate matches the bare file name, so the
                           ' query must not be part of what Asked records.
                           Assert.Equal(2, pages.Asked.Where(Function(p) p = "j10s.html").Count())
                           window.Close()
                           again.Close()
                           tab.Close()
                       Finally
                           Program.Settings.searchengine = engine
                           ' Clearing and then adding the saved array back restores the original
                           ' entries in their original order.
                           Program.Settings.SearchHistory.Clear()
                           Program.Settings.SearchHistory.AddRange(searches)
                       End Try
                   End Sub)
        End Using
    End Sub

    ' The last session is rebuilt from the history files whenever the window is asked to close,
    ' also when the close is refused; an address holding "=" must come back whole.
    <Fact>
    Public Sub RestoreLastSessionReopensThePagesOfTheLastSession()
        Using pages As New Pages
            pages("j10r.html") = "<html><head><title>J10 Session</title></head><body>again</body></html>"
            Ui.Run(Sub()
                       Dim window As Form1 = Program.Window()
                       Dim session As String() = Program.Settings.LastSession.Cast(Of String)().ToArray()
                       Try
                           ' The query holding "=" checks that the restored address comes back
                           ' whole.
                           Dim visited As frmBrowser = Visit(pages.Root & "j10r.html?from=j10")
                           ' Every other history file is deleted, so the session is rebuilt only
                           ' from "J10 Session.fwh", the file named after the page's title.
                           For Each other In Directory.GetFiles(HistoryFolder).Where(Function(f) Path.GetFileName(f) <> "J10 Session.fwh")
                               File.Delete(other)
                           Next
                           ' The queued No refuses the close, so the window stays open. Per the
                           ' note above, the session is still rebuilt from the history files.
                           Ui.Answer(DialogResult.No)
                           window.Close()
                           window.RestoreLastSessionToolStripMenuItem.PerformClick()
                           Dim restore As RestoreLastSession = Program.Forms.RestoreLastSession
                           Assert.Contains(pages.Root & "j10r.html?from=j10", restore.ListBox1.Items.Cast(Of String)())
                           ' The tab count is taken before restoring. Each tab beyond it is
                           ' treated as reopened, read and then closed, until the count is back
                           ' down.
                           Dim before As Integer = window.TabControl1.TabPages.Count
                           restore.Button1.PerformClick()
                           Dim reopened As New List(Of String)
                           Do While window.TabControl1.TabPages.Count > before
                               Dim tab As frmBrowser = Program.Selected()
                               ' A reopened tab may not have an address yet, so Url is read with
                               ' ?. and Nothing is recorded in that case.
                               reopened.Add(tab.FireWebBrowser.Url?.ToString())
                               tab.Close()
                           Loop
                           Assert.Contains(pages.Root & "j10r.html?from=j10", reopened)
                           visited.Close()
                       Finally
                           Program.Settings.LastSession.Clear()
                           Program.Settings.LastSession.AddRange(session)
                       End Try
                   End Sub)
        End Using
    End Sub
End Class
