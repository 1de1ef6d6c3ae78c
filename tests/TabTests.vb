''' <summary>Tabs open, close, duplicate and reopen; the window title follows the selected tab.</summary>
''' <remarks>
''' Closing the last tab (Form1's Timer1) and File > Exit end the program with End, which would end
''' the test run too; they are tried by hand (README start, close every tab / click Exit).
''' </remarks>
Public Class TabTests

    ''' <summary>Types the address into the normal tab's address bar and presses Enter there.</summary>
    Private Shared Sub Go(tab As frmBrowser, address As String)
        tab.Addressbar.Text = address
        ' A ComboBox cannot raise KeyDown publicly, so Enter is sent through the protected
        ' OnKeyDown by reflection.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(tab.Addressbar, {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Fact>
    Public Sub PlusButtonOpensATabThatClosingRemoves()
        Ui.Run(Sub()
                   Dim window As Form1 = Program.Window()
                   ' Every test shares the main window, so tab counts are compared with the count
                   ' taken before this test.
                   Dim before As Integer = window.TabControl1.TabPages.Count
                   Program.Click(window.Addtab)
                   Assert.Equal(before + 1, window.TabControl1.TabPages.Count)
                   Dim added As Form = Program.Selected()
                   Assert.IsType(Of frmBrowser)(added)
                   window.CloseTabToolStripMenuItem1.PerformClick()
                   Assert.Equal(before, window.TabControl1.TabPages.Count)
                   ' After the close, some other tab is selected.
                   Assert.NotSame(added, Program.Selected())
               End Sub)
    End Sub

    <Fact>
    Public Sub NewTabOfEitherKindAndTheTitleFollowsTheSelectedTab()
        Using pages As New Pages
            pages("lightning.html") = "<html><head><title>Lightning Page</title></head><body>l</body></html>"
            Ui.Run(Sub()
                       Dim window As Form1 = Program.Window()
                       ' Ultra mode selects a new normal tab (frmBrowser), and Lightning mode
                       ' selects a frmLightningBrowser.
                       window.UltraModeToolStripMenuItem.PerformClick()
                       Dim ultra As frmBrowser = Assert.IsType(Of frmBrowser)(Program.Selected())
                       window.LightningModeToolStripMenuItem.PerformClick()
                       Dim lightning As frmLightningBrowser = Assert.IsType(Of frmLightningBrowser)(Program.Selected())
                       lightning.Addressbar.Text = pages.Root & "lightning.html"
                       ' Button1 navigates a Lightning tab to its address bar text.
                       lightning.Button1.PerformClick()
                       ' The window title begins with the selected tab's title and " - ". Only
                       ' that beginning is checked.
                       Assert.StartsWith("Lightning Page - ", window.Text)
                       window.CloseTabToolStripMenuItem1.PerformClick()
                       ' Closing the Lightning tab must select the normal tab that was opened just
                       ' before it.
                       Assert.Same(ultra, Program.Selected())
                       Assert.StartsWith(ultra.Text & " - ", window.Text)
                       ' Closes the normal tab too, so the shared window keeps only its earlier
                       ' tabs.
                       window.CloseTabToolStripMenuItem1.PerformClick()
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TabMenuDuplicatesClosesAndReopensButForgetsPrivateTabs()
        Using pages As New Pages
            pages("shared.html") = "<html><head><title>Shared Page</title></head><body>s</body></html>"
            pages("private.html") = "<html><head><title>Private Page</title></head><body>p</body></html>"
            Ui.Run(Sub()
                       Dim window As Form1 = Program.Window()
                       window.UltraModeToolStripMenuItem1.PerformClick()
                       Go(Program.Selected(), pages.Root & "shared.html")
                       ' Duplicating a normal tab opens a normal tab at the same address.
                       window.DuplicateTabToolStripMenuItem1.PerformClick()
                       Dim copy As frmBrowser = Program.Selected()
                       Assert.Equal(pages.Root & "shared.html", copy.FireWebBrowser.Url.ToString())
                       LightningTests.OpenLightning(pages.Root & "shared.html")
                       window.DuplicateTabToolStripMenuItem1.PerformClick()
                       ' Duplicating a Lightning tab also gives a normal tab at the same address.
                       Assert.Equal(pages.Root & "shared.html", Assert.IsType(Of frmBrowser)(Program.Selected()).FireWebBrowser.Url.ToString())
                       ' Closes the four tabs opened above: the normal tab, its copy, the
                       ' Lightning tab and its copy.
                       For closing As Integer = 1 To 4
                           window.CloseTabToolStripMenuItem2.PerformClick()
                       Next
                       ' The tab this item opens is expected to be private, and its address must
                       ' stay out of autocomplete and out of the reopen list.
                       window.UltraModeToolStripMenuItem2.PerformClick()
                       Go(Program.Selected(), pages.Root & "private.html")
                       Assert.DoesNotContain(pages.Root & "private.html", Program.Settings.Autocomplete.Cast(Of String)())
                       window.CloseTabToolStripMenuItem2.PerformClick()
                       ' Reopen takes the list's first entry; reopen until the list is empty.
                       Dim reopened As New List(Of String)
                       Do
                           ' Opening the menu is what updates the Reopen item's Enabled state. The
                           ' menu is closed at once and the state is then read.
                           window.ContextMenuStrip1.Show(window, Point.Empty)
                           window.ContextMenuStrip1.Close()
                           If Not window.ReopenClosedTabToolStripMenuItem.Enabled Then Exit Do
                           window.ReopenClosedTabToolStripMenuItem.PerformClick()
                           ' A reopened tab is expected to be a Lightning tab, so its address is
                           ' read from the Gecko browser.
                           reopened.Add(Assert.IsType(Of frmLightningBrowser)(Program.Selected()).GeckoWebBrowser1.Url.ToString())
                           ' The reopened tab is closed again so that tabs do not pile up in the
                           ' shared window.
                           window.CloseTabToolStripMenuItem2.PerformClick()
                       Loop
                       ' Only the last two reopened addresses are checked, because the list can
                       ' also hold tabs closed before this test.
                       Assert.Equal({pages.Root & "shared.html", pages.Root & "shared.html"}, reopened.Skip(reopened.Count - 2))
                       Assert.DoesNotContain(pages.Root & "private.html", reopened)
                       ' As before the menu first opens, the item (and its shortcut) is enabled with nothing to reopen.
                       Dim count As Integer = window.TabControl1.TabPages.Count
                       ' The item is forced on to match its state before the menu first opens.
                       ' Pressing it with nothing to reopen must not add a tab.
                       window.ReopenClosedTabToolStripMenuItem.Enabled = True
                       window.ReopenClosedTabToolStripMenuItem.PerformClick()
                       Assert.Equal(count, window.TabControl1.TabPages.Count)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheWindowWithSeveralTabsAsksAndNoKeepsItWorking()
        Using pages As New Pages
            pages("one.html") = "<html><head><title>Asked Page</title></head><body>1</body></html>"
            pages("two.html") = "<html><head><title>Asked Page</title></head><body>2</body></html>"
            ' Both pages have the title "Asked Page" and so share this record, which holds the
            ' address of whichever page loaded last.
            Dim record As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "User Data", "History", "Asked Page.fwh")
            Ui.Run(Sub()
                       Dim window As Form1 = Program.Window()
                       ' The session is copied into an array, because the Finally clears the
                       ' collection and then refills it.
                       Dim session As String() = Program.Settings.LastSession.Cast(Of String).ToArray()
                       Program.Click(window.Addtab)
                       Dim tab As frmBrowser = Program.Selected()
                       Try
                           Go(tab, pages.Root & "one.html")
                           ' Answers No to the question shown when a window with several tabs is
                           ' closed.
                           Ui.Answer(DialogResult.No)
                           window.Close()
                           ' After No, the window must still be open and not disposed, and the
                           ' same tab must be selected.
                           Assert.True(window.Visible AndAlso Not window.IsDisposed)
                           Assert.Same(tab, Program.Selected())
                           ' The history the question read is still written afterwards.
                           Go(tab, pages.Root & "two.html")
                           ' Shows that history is still written after the close was refused.
                           Assert.Equal(pages.Root & "two.html", File.ReadAllText(record))
                       Finally
                           Program.Settings.LastSession.Clear()
                           Program.Settings.LastSession.AddRange(session)
                           window.CloseTabToolStripMenuItem1.PerformClick()
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AModalWindowLeavesEachTabsPageAndTheTitle()
        Using pages As New Pages
            pages("first.html") = "<html><head><title>First</title></head><body>1</body></html>"
            pages("second.html") = "<html><head><title>Second</title></head><body>2</body></html>"
            Ui.Run(Sub()
                       Dim tabs As New List(Of Form)
                       Try
                           For Each page In {"first.html", "second.html"}
                               Program.Click(Program.Window().Addtab)
                               tabs.Add(Program.Selected())
                               Go(tabs.Last(), pages.Root & page)
                           Next
                           ' Counts the requests made once both pages have loaded.
                           Dim asked As Integer = pages.Asked.Count
                           Ui.Answer(DialogResult.OK)
                           ' While this modal box is up, neither tab may request its page again,
                           ' and the window title must still follow the selected tab.
                           MsgBox("modal")
                           Assert.Equal(asked, pages.Asked.Count)
                           Assert.StartsWith("Second - ", Program.Window().Text)
                       Finally
                           ' Both added tabs are closed even when an assert fails.
                           tabs.ForEach(Sub(tab) tab.Close())
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub NewWindowOpensAnotherWindowWithATab()
        Ui.Run(Sub()
                   Dim window As Form1 = Program.Window()
                   Dim session As String() = Program.Settings.LastSession.Cast(Of String).ToArray()
                   window.NewWindowToolStripMenuItem1.PerformClick()
                   ' Single throws unless there is exactly one other main window, so this also
                   ' checks that exactly one new window was opened.
                   Dim other As Form1 = Application.OpenForms.OfType(Of Form1)().Single(Function(shown) shown IsNot window)
                   Try
                       Assert.Equal(1, other.TabControl1.TabPages.Count)
                       Assert.IsType(Of frmBrowser)(other.TabControl1.SelectedForm)
                   Finally
                       other.Close()
                       ' The last session is put back after the second window closes, so the
                       ' shared settings are as they were.
                       Program.Settings.LastSession.Clear()
                       Program.Settings.LastSession.AddRange(session)
                   End Try
               End Sub)
    End Sub
End Class
