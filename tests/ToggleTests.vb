''' <summary>Faster Navigating, Faster Search and Full Screen flip, say so in a popup and change the window.</summary>
Public Class ToggleTests

    ''' <summary>
    ''' True when any open MessagePoper form shows exactly this text, so the assertion fails on any
    ''' change to the wording.
    ''' </summary>
    Private Shared Function Popup(text As String) As Boolean
        Return Application.OpenForms.OfType(Of MessagePoper)().Any(Function(shown) shown.Message.Text = text)
    End Function

    <Fact>
    Public Sub FasterSearchFlipsSaysSoAndSearchesAsYouType()
        Using pages As New Pages
            ' The search engine is pointed at this page below, so text typed in the search bar
            ' becomes a request for "find", which WasAsked can then see.
            pages("find") = "<html><head><title>Found</title></head><body>found</body></html>"
            Ui.Run(Sub()
                       ' The engine and the flag are saved first, so the Finally block can restore
                       ' the shared settings even when an assertion throws.
                       Dim window As Form1 = Program.Window()
                       Dim engine As String = Program.Settings.searchengine
                       Dim before As Boolean = Program.Settings.FasterSearch
                       Try
                           ' Starting from False makes the first click an enable. Without this,
                           ' the click would turn the setting off if it was already on.
                           Program.Settings.FasterSearch = False
                           ' The query is appended to this prefix, so typing "ab" requests Root &
                           ' "find?q=ab".
                           Program.Settings.searchengine = pages.Root & "find?q="
                           window.FasterSearchToolStripMenuItem.PerformClick()
                           Assert.True(Program.Settings.FasterSearch)
                           Assert.True(Popup("You have enabled Faster Search.With this You can Search as you type."))
                           Dim tab As frmBrowser = Program.Selected()
                           ' Only the Text is set, with no Enter pressed, so any search that
                           ' happens comes from searching as you type.
                           tab.SearchBar.Text = "ab"
                           Assert.True(pages.WasAsked("find"), "typing in the search bar did not search")
                           ' The second click must flip the flag back and show the disabling
                           ' popup.
                           window.FasterSearchToolStripMenuItem.PerformClick()
                           Assert.False(Program.Settings.FasterSearch)
                           Assert.True(Popup("You have disabled Faster Search."))
                       Finally
                           Program.Settings.searchengine = engine
                           Program.Settings.FasterSearch = before
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub FasterNavigatingFlipsAndSaysSo()
        Ui.Run(Sub()
                   Dim window As Form1 = Program.Window()
                   Dim before As Boolean = Program.Settings.FasterNavigating
                   Try
                       ' This starts from False, as the search test does, so the two clicks turn
                       ' the setting on and then off.
                       Program.Settings.FasterNavigating = False
                       window.FasterNavigatingToolStripMenuItem.PerformClick()
                       Assert.True(Program.Settings.FasterNavigating)
                       Assert.True(Popup("You have enabled Faster Navigating.With this You can navigate to URL as you type."))
                       window.FasterNavigatingToolStripMenuItem.PerformClick()
                       Assert.False(Program.Settings.FasterNavigating)
                       Assert.True(Popup("You have disabled Faster Navigating."))
                   Finally
                       Program.Settings.FasterNavigating = before
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub FullScreenHidesTheBarsAndComesBack()
        Ui.Run(Sub()
                   Dim window As Form1 = Program.Window()
                   Dim tab As frmBrowser = Program.Selected()
                   window.FullScreenToolStripMenuItem1.PerformClick()
                   ' The condition never holds, so this just pumps messages for one second while
                   ' the window applies its border and layout changes. The returned False is
                   ' ignored.
                   Ui.WaitFor(Function() False, 1)
                   Assert.Equal(FormBorderStyle.None, window.FormBorderStyle)
                   Assert.False(window.MenuStrip1.Visible)
                   Assert.False(window.Addtab.Visible)
                   Assert.False(tab.Panel1.Visible)
                   Assert.False(tab.StatusStrip1.Visible)
                   Assert.True(Popup("You have gone full screen."))
                   ' No Finally restores the window here, so this second click alone must bring
                   ' back every bar and the sizable border for the tests that follow.
                   window.FullScreenToolStripMenuItem1.PerformClick()
                   Ui.WaitFor(Function() False, 1)
                   Assert.Equal(FormBorderStyle.Sizable, window.FormBorderStyle)
                   Assert.True(window.MenuStrip1.Visible)
                   Assert.True(window.Addtab.Visible)
                   Assert.True(tab.Panel1.Visible)
                   Assert.True(tab.StatusStrip1.Visible)
                   Assert.True(Popup("You exited full screen."))
               End Sub)
    End Sub
End Class
