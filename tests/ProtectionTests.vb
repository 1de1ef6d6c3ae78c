Imports System.Collections.Specialized

''' <summary>A listed address is not loaded; its warning page shows instead, in both tab kinds.</summary>
Public Class ProtectionTests
    ''' <summary>Each protection list with the title of the warning page its entries get.</summary>
    Private Shared ReadOnly Lists As String(,) = {{"Blocklist", "Blocked Site"}, {"HackingSites", "Hacking Site"}, {"DangerousSite", "Dangerous Site"}, {"DangerousDownload", "Dangerous Downloads"}, {"TrackingSites", "Tracking Site"}, {"MalwareDomain", "Malware Warning"}, {"MalwareURL", "Malware Warning"}}

    ''' <summary>
    ''' Lists one address in each list in turn (the whole address in Blocklist, which compares
    ''' whole addresses; a part of it elsewhere), enters it in the tab's address bar and checks that
    ''' the page was never asked for and the list's warning page shows.
    ''' </summary>
    Private Shared Sub EachListedAddressShowsItsWarning(tab As Form, bar As ComboBox, blocklistAsks As Boolean)
        ' Each call gets its own server, so Asked holds only this call's requests.
        Using pages As New Pages
            For i As Integer = 0 To Lists.GetLength(0) - 1
                ' Each list gets its own page name (j6-0.html, j6-1.html, ...), so a request let
                ' through can be traced to the list under test.
                Dim name As String = "j6-" & i & ".html"
                pages(name) = "<html><head><title>Listed</title></head><body>listed</body></html>"
                ' The list is read by its settings name from the first column of Lists and is
                ' changed in place, which is why the Finally removes the entry again.
                Dim list As StringCollection = CType(Program.Settings(Lists(i, 0)), StringCollection)
                ' For i = 0 (Blocklist) the entry is the full address, for example Root &
                ' "j6-0.html". Every other list gets only the name, such as "j6-3.html".
                Dim entry As String = If(i = 0, pages.Root & name, name)
                list.Add(entry)
                Try
                    ' Only for the Blocklist entry, and only when blocklistAsks is set, an OK
                    ' answer is given beforehand for the dialog expected in that tab kind, so the
                    ' test does not stop on it.
                    If i = 0 AndAlso blocklistAsks Then Ui.Answer(DialogResult.OK)
                    bar.Text = pages.Root & name
                    ' A ComboBox has no public way to raise KeyDown, so the protected OnKeyDown is
                    ' invoked through reflection with Enter, as a user's key press would raise it.
                    GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(bar, {New KeyEventArgs(Keys.Enter)})
                    ' The page must not be requested at all. The message names the list that let
                    ' it through.
                    Assert.False(pages.WasAsked(name), Lists(i, 0) & " let the page load")
                    ' The expected title comes from the second column of Lists, so both malware
                    ' lists expect "Malware Warning".
                    Assert.Equal(Lists(i, 1), tab.Text)
                Finally
                    ' The entry is removed even when an assert fails, so later lists and tests see
                    ' the settings unchanged.
                    list.Remove(entry)
                End Try
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NormalTabShowsTheWarningForEachListAndTheInfoBarForTheBlocklist()
        Ui.Run(Sub()
                   Program.Click(Program.Window().Addtab)
                   Dim tab As frmBrowser = CType(Program.Selected(), frmBrowser)
                   Try
                       EachListedAddressShowsItsWarning(tab, tab.Addressbar, False)
                       ' This is checked after all seven lists, so the info bar text from the
                       ' first (Blocklist) hit must still be showing after the later warnings.
                       Assert.True(tab.InfoBar1.Visible)
                       Assert.Equal("This site is Blocked by Blocklist!", tab.InfoBar1.Label1.Text)
                   Finally
                       tab.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub NormalTabRefusesAnAddressWithAdsAndStillOpensTheNext()
        ' The first address must be refused without a request. The second must then load, which
        ' shows that the refusal left the tab usable.
        Using pages As New Pages
            pages("uploads.html") = "<html><head><title>Uploads</title></head><body>ads</body></html>"
            pages("j6next.html") = "<html><head><title>Next</title></head><body>next</body></html>"
            Ui.Run(Sub()
                       Program.Click(Program.Window().Addtab)
                       Dim tab As frmBrowser = CType(Program.Selected(), frmBrowser)
                       Try
                           tab.Addressbar.Text = pages.Root & "uploads.html"
                           ' Presses Enter in the address bar in the same way as the shared helper
                           ' above, here through LightningTests.Raise.
                           LightningTests.Raise(tab.Addressbar, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                           Assert.False(pages.WasAsked("uploads.html"))
                           tab.Addressbar.Text = pages.Root & "j6next.html"
                           LightningTests.Raise(tab.Addressbar, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                           Assert.Equal("Next", tab.Text)
                       Finally
                           tab.Close()
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LightningTabWithProtectionOnShowsTheWarningForEachList()
        Ui.Run(Sub()
                   ' The user's value is kept so the Finally can restore it once the tab is
                   ' closed.
                   Dim protection As Boolean = Program.Settings.SiteProtection
                   Program.Window().LightningModeToolStripMenuItem.PerformClick()
                   Dim tab As frmLightningBrowser = CType(Program.Selected(), frmLightningBrowser)
                   Try
                       ' The setting is cleared first so that clicking the menu item below turns
                       ' protection on, which the test name requires.
                       Program.Settings.SiteProtection = False
                       tab.ProtectionAgainstMalwareHackingTrackingAndPhishingSitesToolStripMenuItem.PerformClick()
                       EachListedAddressShowsItsWarning(tab, tab.Addressbar, True)
                   Finally
                       tab.Close()
                       Program.Settings.SiteProtection = protection
                   End Try
               End Sub)
    End Sub
End Class
