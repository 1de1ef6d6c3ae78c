''' <summary>
''' RSS Reader: reads the feed at the typed address and opens it in an RSSREADER tab.
''' </summary>
Public Class RSS_Show
    ''' <summary>
    ''' Opens the feed in a new RSSREADER tab, as a Lightning tab does for a feed address.
    ''' frmDetectRSS uses it too.
    ''' </summary>
    Public Shared Sub OpenFeed(ByVal feedUrl As String)
        Dim rssfeed As Rss.RssFeed = Rss.RssFeed.Read(feedUrl)
        Dim channel As Rss.RssChannel = rssfeed.Channels(0)
        Dim reader As New RSSREADER
        Form1.TabControl1.TabPages.Add(reader)
        For Each entry As String In My.Settings.tabcount
            If Form1.TabControl1.TabPages.Count = entry Then
                Form1.Addtab.Location = New System.Drawing.Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)
            End If
        Next
        reader.ListBox1.DataSource = channel.Items
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFeed(TextBox1.Text)
        Me.Close()
    End Sub
End Class
