Imports Rss
Public Class RSSREADER


    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The list is expected to hold RssItem objects; the selected one fills the browser pane
        ' and every detail label.
        Dim feedItem As RssItem = DirectCast(ListBox1.SelectedItem, RssItem)
        ' Title and description are HTML-encoded, so markup inside feed text shows as literal
        ' characters instead of being rendered.
        RSSBrowser.DocumentText = "<html><Body bgcolor=black><H1><Font color=White>" & System.Net.WebUtility.HtmlEncode(feedItem.Title) & "</H1>" & System.Net.WebUtility.HtmlEncode(feedItem.Description) & "</font></body></html>"
        Label2.Text = "Title : " & feedItem.Title
        Label3.Text = "Author : " & feedItem.Author
        Label4.Text = "Date : " & feedItem.PubDate
        Label5.Text = "Link : " & feedItem.Link.ToString
        ' Any exception from reading or converting the GUID gives the fallback text rather than
        ' stopping the handler.
        Try
            Label6.Text = "GUID : " & feedItem.Guid.ToString
        Catch ex As Exception
            Label6.Text = "GUID : Not Available"
        End Try
        Label7.Text = "Comments : " & feedItem.Comments
    End Sub

    Private Sub RSSREADER_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Each stored entry is compared numerically with the current tab count. A match moves the
        ' Addtab button 200 pixels left, and a mismatch subtracts zero and leaves it in place. So
        ' with entries "3" and "3" and three open tabs, the button moves 400 pixels.
        For Each entry As String In My.Settings.tabcountending
            If Form1.TabControl1.TabPages.Count <> entry Then
                Form1.Addtab.Location = New Point(Form1.Addtab.Location.X - 0, Form1.Addtab.Location.Y - 0)
            Else
                Form1.Addtab.Location = New Point(Form1.Addtab.Location.X - 200, Form1.Addtab.Location.Y - 0)
            End If
        Next
    End Sub

    Private Sub RSSBrowser_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RSSBrowser.DocumentTitleChanged
        ' The browser's built-in error title is swapped for a branded error page, and the main
        ' window caption changes to match.
        If RSSBrowser.DocumentTitle = "Internet Explorer cannot display the webpage" Then
            RSSBrowser.Document.Title = "FireWeb - Error Loading page"
            Form1.Text = "FireWeb - Error Loading page - " & Application.ProductName
            RSSBrowser.Document.Body.InnerHtml = "<HTML><BODY BGCOLOR=ORANGE><H1>FireWeb - Error Loading Page</body></html>"
        End If
    End Sub
    Private Sub RSSBrowser_NewWindow2(ByVal sender As Object, ByVal e As Priletix.Controls.WebBrowserNewWindow2EventArgs) Handles RSSBrowser.NewWindow2
        'When a new window is launched, create a new tab and navigate to that browser
        Dim objForm As frmBrowser
        objForm = New frmBrowser()
        ' TabPages.Add only accepts a TabPage, so frmBrowser must derive from TabPage.
        Form1.TabControl1.TabPages.Add(objForm)
        e.ppDisp = objForm.FireWebBrowser.Application
    End Sub

End Class
