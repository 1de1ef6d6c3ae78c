''' <summary>
''' Feeds found on a page. A Lightning tab fills ListBox1 and Label1 itself; a normal tab shows
''' this window with itself as Owner, and the feeds are read here from its page.
''' </summary>
Public Class frmDetectRSS
    Private Sub frmDetectRSS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ShowDialog(tab) may make the main window the Owner of a tab hosted in it; the tab that
        ' showed this window is then the selected one.
        Dim tab As Form = Me.Owner
        If Not TypeOf tab Is frmBrowser AndAlso tab Is Form1 Then tab = Form1.TabControl1.SelectedForm
        If ListBox1.Items.Count <> 0 OrElse Not TypeOf tab Is frmBrowser Then Exit Sub
        Dim page As WebBrowser = CType(tab, frmBrowser).FireWebBrowser
        If page.Document Is Nothing Then Exit Sub
        For Each element As HtmlElement In page.Document.All
            If element.GetAttribute("type") = "application/rss+xml" Then
                ListBox1.Items.Add(New Uri(page.Url, element.GetAttribute("href")).ToString)
            End If
        Next
        If ListBox1.Items.Count <> 0 Then Label1.Text = "The following items are the feeds detected from this site."
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, ListBox1.DoubleClick
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        RSS_Show.OpenFeed(ListBox1.SelectedItem)
        Me.Close()
    End Sub
End Class
