''' <summary>Feeds found on a page, a feed address in a Lightning tab and Tools > RSS Reader open an RSS Reader tab that shows the selected item.</summary>
Public Class RssTests

    ''' <summary>
    ''' Builds a two-item RSS 2.0 feed whose links point into root. The second item adds an author
    ''' and a guid, and its description holds an escaped script element that the reader must show
    ''' only as text.
    ''' </summary>
    Private Shared Function Feed(root As String) As String
        Return "<?xml version=""1.0""?><rss version=""2.0""><channel><title>J15 Feed</title>" &
               "<item><title>First Story</title><description>first body</description><link>" & root & "one.html</link></item>" &
               "<item><title>Second Story</title><description>&lt;script&gt;second()&lt;/script&gt;second body</description><author>writer@example.org</author><link>" & root & "two.html</link><guid>j15-2</guid></item>" &
               "</channel></rss>"
    End Function

    Private Shared Function Reader() As RSSREADER
        ' Assert.IsType both checks and casts, so the test fails here if the selected tab is not a
        ' reader.
        Return Assert.IsType(Of RSSREADER)(Program.Selected())
    End Function

    <Fact>
    Public Sub FeedButtonListsThePagesFeedAndTheReaderShowsTheSelectedItem()
        Using pages As New Pages
            pages("j15.rss") = Feed(pages.Root)
            ' The page's alternate link is relative ("j15.rss"), so it resolves to Root &
            ' "j15.rss" on the same server.
            pages("j15.html") = "<html><head><title>J15 Page</title><link rel=""alternate"" type=""application/rss+xml"" href=""j15.rss""></head><body>news</body></html>"
            Ui.Run(Sub()
                       Program.Click(Program.Window().Addtab)
                       Dim tab As frmBrowser = Program.Selected()
                       Dim listed As String = Nothing
                       ' The feeds window is modal: pick its first feed and press Open once it shows.
                       Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                       ' The Tick handler runs on the UI thread every 50 ms. It keeps running
                       ' while the modal feeds window has its own message loop, and that is how
                       ' the test reaches the window while Button1's PerformClick is still
                       ' blocked.
                       AddHandler timer.Tick, Sub()
                                                  Dim detect = Application.OpenForms.OfType(Of frmDetectRSS)().FirstOrDefault()
                                                  ' The feeds window is not open yet, so the handler
                                                  ' waits for the next tick.
                                                  If detect Is Nothing Then Exit Sub
                                                  ' The timer is stopped before clicking, so a later
                                                  ' tick cannot press Open a second time.
                                                  timer.Stop()
                                                  listed = detect.ListBox1.Items(0)
                                                  detect.ListBox1.SelectedIndex = 0
                                                  detect.Button1.PerformClick()
                                              End Sub
                       Try
                           tab.FireWebBrowser.Navigate(pages.Root & "j15.html")
                           ' The feed button is expected to show only because the page advertised
                           ' a feed.
                           Assert.True(tab.Button1.Visible)
                           timer.Start()
                           tab.Button1.PerformClick()
                           ' listed was written by the Tick handler during the modal loop, so it
                           ' is set once PerformClick returns.
                           Assert.Equal(pages.Root & "j15.rss", listed)
                           Dim shown = Reader()
                           ' The reader's items are Rss.RssItem objects, listed in the order the
                           ' feed gives them.
                           Assert.Equal({"First Story", "Second Story"}, shown.ListBox1.Items.Cast(Of Rss.RssItem)().Select(Function(item) item.Title))
                           ' Selecting the second item fills the labels, each with a prefix such
                           ' as "Title : ", and the reader's browser.
                           shown.ListBox1.SelectedIndex = 1
                           Assert.Equal("Title : Second Story", shown.Label2.Text)
                           Assert.Equal("Author : writer@example.org", shown.Label3.Text)
                           Assert.Equal("Link : " & pages.Root & "two.html", shown.Label5.Text)
                           Assert.Contains("second body", shown.RSSBrowser.DocumentText)
                           ' The escaped script in the description must stay text and must not
                           ' become a script element in the shown document.
                           Assert.DoesNotContain("<script>", shown.RSSBrowser.DocumentText)
                           shown.Close()
                       Finally
                           ' The timer is disposed in the Finally, so it stops even when an assert
                           ' fails before it fires.
                           timer.Dispose()
                           tab.Close()
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub FeedAddressInALightningTabAndTheRssReaderWindowOpenTheReader()
        Using pages As New Pages
            pages("j15.xml") = Feed(pages.Root)
            ' This is well-formed XML but not RSS. A Lightning tab opening it must stay selected
            ' instead of handing over to a reader.
            pages("j15note.xml") = "<?xml version=""1.0""?><note>not a feed</note>"
            Ui.Run(Sub()
                       Dim tab = LightningTests.OpenLightning(pages.Root & "j15note.xml")
                       Assert.Same(tab, Program.Selected())
                       tab.Close()
                       ' This address serves the feed with the RSS content type, so opening it in
                       ' a Lightning tab is expected to select a reader tab.
                       tab = LightningTests.OpenLightning(pages.Root & "j15.xml")
                       Try
                           Dim shown = Reader()
                           Assert.Equal(2, shown.ListBox1.Items.Count)
                           shown.Close()
                           ' This is the second route: Tools > RSS Reader, with the address typed
                           ' into RSS_Show and then opened.
                           Program.Window().RSSReaderToolStripMenuItem.PerformClick()
                           Program.Forms.RSS_Show.TextBox1.Text = pages.Root & "j15.xml"
                           Program.Forms.RSS_Show.Button1.PerformClick()
                           shown = Reader()
                           ' No item was selected here, so the reader is expected to show the
                           ' first item already.
                           Assert.Equal("Title : First Story", shown.Label2.Text)
                           shown.Close()
                       Finally
                           tab.Close()
                       End Try
                   End Sub)
        End Using
    End Sub
End Class
