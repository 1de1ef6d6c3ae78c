' Handles navigation for a browser tab form. Toolbar buttons, menu items and keys drive the hosted
' FireWebBrowser, and its events keep the address bar, captions, throbber, security labels and
' back/forward buttons in step. Every navigation passes through FireWebBrowser_Navigating, which
' checks the target against several settings lists and cancels it on a match, often showing a
' warning page instead. When a load completes, the form reports encryption and visit status,
' captures a full-page image and looks for RSS feeds. Outside private mode it also records history
' and autocomplete entries; private mode is read from PrivateMode.Text, which must parse as a
' Boolean for the CBool checks.
Imports System.IO
Imports System.Net
Imports ElreVex.Priletix.Controls

Partial Public Class frmBrowser
    Inherits System.Windows.Forms.Form

#Region " Variables "
    ''' <summary>
    ''' Set to the loaded document in Navigated; WithEvents lets Handles clauses in this class react
    ''' to that document's events.
    ''' </summary>
    Private WithEvents CurrentDocument As System.Windows.Forms.HtmlDocument
#End Region
    Private Sub Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Back.Click
        FireWebBrowser.GoBack()
    End Sub

    Private Sub Forward_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Forward.Click
        FireWebBrowser.GoForward()
    End Sub

    Private Sub Reload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reload.Click
        ' Completely asks the control to reload without cached copies; the context menu's Reload
        ' item uses the parameterless Refresh instead.
        FireWebBrowser.Refresh(WebBrowserRefreshOption.Completely)
    End Sub

    Private Sub btnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStop.Click
        FireWebBrowser.Stop()
    End Sub

    ''' <summary>
    ''' The button follows the control's history state, so it is disabled when there is no page to
    ''' go back to.
    ''' </summary>
    Private Sub FireWebBrowser_CanGoBackChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FireWebBrowser.CanGoBackChanged
        Back.Enabled = FireWebBrowser.CanGoBack
    End Sub

    ''' <summary>
    ''' A new-window request opens another frmBrowser and returns its browser's Application object
    ''' through ppDisp, so the requested window loads inside that form. Show runs first so the new
    ''' form's browser control exists before its Application object is read.
    ''' </summary>
    Private Sub FireWebBrowser_NewWindow2(ByVal sender As Object, ByVal e As ElreVex.Priletix.Controls.WebBrowserNewWindow2EventArgs) Handles FireWebBrowser.NewWindow2
        Dim frm As New frmBrowser
        frm.Show()
        e.ppDisp = frm.FireWebBrowser.Application
    End Sub

    Private Sub FireWebBrowser_CanGoForwardChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FireWebBrowser.CanGoForwardChanged
        Forward.Enabled = FireWebBrowser.CanGoForward
    End Sub

    Private Sub Addressbar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Addressbar.KeyDown
        ' Plain Enter navigates to the text as typed and adds it to ContextMenuStrip7; Navigating
        ' adds the resolved URL there as well, so one load can add two entries.
        If e.KeyCode = Keys.Enter And Not e.Control Then
            FireWebBrowser.Navigate(Addressbar.Text)
            ContextMenuStrip7.Items.Add(Addressbar.Text)
        End If
        If e.Control And e.KeyCode = Keys.Enter Then
            FireWebBrowser.Navigate("http://www." & Addressbar.Text & ".com")
        End If
        If e.Control And e.KeyCode = Keys.A Then
            Addressbar.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Runs before each navigation, and setting e.Cancel stops it. Every list check runs even after
    ''' a match, so one URL can match several lists; the last assignment to DocumentText decides
    ''' which warning page shows.
    ''' </summary>
    Private Sub FireWebBrowser_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles FireWebBrowser.Navigating

        ' ShowThrobber stays True until DocumentCompleted sets it back to False.
        My.Settings.ShowThrobber = True

        ' The page context menu is removed while loading and restored as ContextMenuStrip1 in
        ' Navigated.
        FireWebBrowser.ContextMenuStrip = Nothing
        PictureBox1.Visible = True
        ContextMenuStrip7.Items.Add(e.Url.ToString())
        PictureBox1.Image = My.Resources.progressThrobber1
        My.Settings.CurrentPage = e.Url.ToString()
        Text = "Connecting ..."
        ' This shows the target while it loads; Navigated and DocumentCompleted later show the
        ' address that loaded.
        Addressbar.Text = e.Url.ToString()
        Dim request As HttpWebRequest = HttpWebRequest.Create(e.Url.ToString())
        request.UserAgent = "User-Agent:Mozilla/5.0(Windows)Lightning Engine/1.0(KHTML/like Gecko)FireWeb/1.0 Chrome/20.0.1132.47"

        For Each s As String In My.Settings.Blocklist
            If e.Url.ToString() = s Then
                e.Cancel = True
                Me.InfoBar1.Visible = True
                Me.InfoBar1.Label1.Text = "This site is Blocked by Blocklist!"
                Me.FireWebBrowser.DocumentText = My.Resources.Blocklist
            End If
        Next
        ' These lists match substrings, so an entry "track" catches both a host containing it and
        ' a query such as "?ref=track".
        For Each s As String In My.Settings.HackingSites
            If e.Url.ToString.Contains(s) Then
                e.Cancel = True
                Me.FireWebBrowser.DocumentText = "<html><title>Hacking Site</title><body bgcolor=orange><h1>This is a Hacking Site.</h1></body></html>"
            End If
        Next
        For Each s As String In My.Settings.DangerousSite
            If e.Url.ToString.Contains(s) Then
                e.Cancel = True
                Me.FireWebBrowser.DocumentText = "<html><title>Dangerous Site</title><body bgcolor=orange><h1>This is a Dangerous Site.</h1></body></html>"
            End If
        Next
        For Each s As String In My.Settings.DangerousDownload
            If e.Url.ToString.Contains(s) Then
                e.Cancel = True
                Me.FireWebBrowser.DocumentText = "<html><title>Dangerous Downloads</title><body bgcolor=orange><h1>This is a Dangerous Download.</h1></body></html>"
            End If
        Next
        For Each s As String In My.Settings.TrackingSites
            If e.Url.ToString.Contains(s) Then
                e.Cancel = True
                Me.FireWebBrowser.DocumentText = "<html><title>Tracking Site</title><body bgcolor=orange><h1>This is a Tracking Site.</h1></body></html>"
            End If
        Next
        ' Only an exact full-URL match triggers this pass. Such a URL also contains the entry, so
        ' the next loop cancels it again and shows the MalwarePageWarning page after this message
        ' box.
        For Each s As String In My.Settings.MalwareDomain
            If e.Url.ToString = s Then
                e.Cancel = True
                MessageBox.Show("This is a malware site", "FireWeb", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Next
        ' A listed domain in the new URL's host, or anywhere in the new URL, cancels the navigation.
        For Each s As String In My.Settings.MalwareDomain
            If e.Url.Host.Contains(s) Then
                e.Cancel = True
                MessageBox.Show("This is a malware site", "FireWeb", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            If e.Url.ToString.Contains(s) Then
                e.Cancel = True
                Me.FireWebBrowser.DocumentText = My.Resources.MalwarePageWarning
            End If
        Next
        ' Each MalwareURL entry is tested against the host and then the full URL, and either match
        ' shows the same warning page.
        For Each s As String In My.Settings.MalwareURL
            If e.Url.Host.Contains(s) Then
                e.Cancel = True
                Me.FireWebBrowser.DocumentText = My.Resources.MalwarePageWarning
            End If
            If e.Url.ToString.Contains(s) Then
                e.Cancel = True
                Me.FireWebBrowser.DocumentText = My.Resources.MalwarePageWarning
            End If

        Next
        ' InStr returns the 1-based position of "ads", or 0 if it is absent, and a nonzero result
        ' counts as True. CompareMethod.Text ignores case, so "ADS" and "uploads" also match.
        If InStr(1, e.Url.ToString(), "ads", CompareMethod.Text) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Restores the page context menu removed in Navigating and updates the main window caption,
    ''' the tab icon and the address bar to the address that actually loaded.
    ''' </summary>
    Private Sub FireWebBrowser_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles FireWebBrowser.Navigated
        FireWebBrowser.ContextMenuStrip = ContextMenuStrip1
        ' An untitled page falls back to its URL, giving a caption such as "about:blank - "
        ' followed by the product name.
        If Not FireWebBrowser.DocumentTitle = String.Empty Then
            Form1.Text = FireWebBrowser.DocumentTitle & " - " & Application.ProductName
        Else
            Form1.Text = FireWebBrowser.Url.ToString() & " - " & Application.ProductName

        End If
        Addressbar.Text = FireWebBrowser.Url.ToString()
        ' get & set the icon
        Form1.TabControl1.SelectedForm.icon = FireWebAppManager.GetFavIcon("http://" & FireWebBrowser.Document.Domain & "/favicon.ico")
        PictureBox1.Image = My.Resources.progressThrobber1
        CurrentDocument = FireWebBrowser.Document

    End Sub

    ''' <summary>
    ''' Keeps this form's caption on the page title, or on the URL when the title is empty; Form1's
    ''' caption is set in Navigated and DocumentCompleted.
    ''' </summary>
    Private Sub FireWebBrowser_DocumentTitleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FireWebBrowser.DocumentTitleChanged
        If Not FireWebBrowser.DocumentTitle = String.Empty Then
            Me.Text = FireWebBrowser.DocumentTitle
        Else
            Me.Text = FireWebBrowser.Url.ToString()

        End If

        ' Only this exact title is treated as a failed load; the page is overwritten with a short
        ' error page and the throbber is hidden.
        If FireWebBrowser.DocumentTitle = "Internet Explorer cannot display the webpage" Then
            Form1.Text = "FireWeb - Error Loading page" & " - " & Application.ProductName
            Me.Text = "FireWeb - Error Loading page"
            FireWebBrowser.Document.Write("<HTML><BODY BGCOLOR=ORANGE><H1>FireWeb - Error Loading Page</H1></body></html>")
            PictureBox1.Visible = False

        End If
    End Sub

    Private Sub FireWebBrowser_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles FireWebBrowser.DocumentCompleted
        My.Settings.ShowThrobber = False

        ' Each WebBrowserEncryptionLevel value has its own test, and the property holds one value,
        ' so exactly one branch sets Label3.
        If FireWebBrowser.EncryptionLevel = WebBrowserEncryptionLevel.Insecure Then
            Label3.Text = "This Website is not Encrypted."
        End If
        If FireWebBrowser.EncryptionLevel = WebBrowserEncryptionLevel.Bit128 Then
            Label3.Text = "This Website has Bit 128 Encryption."
        End If
        If FireWebBrowser.EncryptionLevel = WebBrowserEncryptionLevel.Bit56 Then
            Label3.Text = "This Website has Bit 56 Encryption."
        End If
        If FireWebBrowser.EncryptionLevel = WebBrowserEncryptionLevel.Bit40 Then
            Label3.Text = "This Website has Bit 40 Encryption."
        End If
        If FireWebBrowser.EncryptionLevel = WebBrowserEncryptionLevel.Mixed Then
            Label3.Text = "This Website contains multiple encryption may contain insecure content."
        End If
        If FireWebBrowser.EncryptionLevel = WebBrowserEncryptionLevel.Fortezza Then
            Label3.Text = "This Website has Fortezza Encryption."
        End If
        If FireWebBrowser.EncryptionLevel = WebBrowserEncryptionLevel.Unknown Then
            Label3.Text = "This Website has Unknown Encryption."
        End If


        ' The first HURL entry found in the current URL decides the label; with none the last
        ' pass says not visited. An empty HURL leaves the label unchanged.
        For Each s As String In My.Settings.HURL
            If FireWebBrowser.Url.ToString.Contains(s) Then
                Label4.Text = "You have already visited this site."
                Exit For

            Else
                Label4.Text = "You have not visited this site  before today."
            End If
        Next

        ' The throbber shown in Navigating is hidden once the document is complete.
        PictureBox1.Visible = False
        ' DetectFeeds shows Button1 only when the finished document links an RSS feed.
        DetectFeeds()
        ' The caption is set again here because the title may be known only after the document
        ' completes.
        If Not FireWebBrowser.DocumentTitle = String.Empty Then
            Form1.Text = FireWebBrowser.DocumentTitle & " - " & Application.ProductName
        Else
            Form1.Text = FireWebBrowser.Url.ToString() & " - " & Application.ProductName

        End If

        ' Back/forward state is read directly here as well as in the change events, so the buttons
        ' are correct after every load.
        Back.Enabled = FireWebBrowser.CanGoBack
        Forward.Enabled = FireWebBrowser.CanGoForward

        ' Shows the final address, which can differ from the one typed after a redirect.
        Addressbar.Text = FireWebBrowser.Url.ToString()
        ' The browser is resized to the full scroll size so that DrawToBitmap captures the whole
        ' page, not just the visible part. A document with no body, or a zero height or width,
        ' has nothing to capture and keeps the last capture.
        If Me.FireWebBrowser.Document.Body IsNot Nothing AndAlso Me.FireWebBrowser.Document.Body.ScrollRectangle.Width > 0 AndAlso Me.FireWebBrowser.Document.Body.ScrollRectangle.Height > 0 Then
            Dim pageHeight As Integer = Me.FireWebBrowser.Document.Body.ScrollRectangle.Height()
            Dim pageWidth As Integer = Me.FireWebBrowser.Document.Body.ScrollRectangle.Width()
            Me.FireWebBrowser.Size = New Size(pageWidth, pageHeight)

            ' The bitmap is the full page size, so a 1200 by 5000 page needs 6,000,000 pixels.
            Dim pageImage As New Bitmap(pageWidth, pageHeight)
            Me.FireWebBrowser.DrawToBitmap(pageImage, New Rectangle(0, 0, pageImage.Width, pageImage.Height))

            ' The capture it replaces is released.
            If ImagePage.Image IsNot Nothing Then ImagePage.Image.Dispose()
            ImagePage.Image = pageImage
        End If

        If Not CBool(PrivateMode.Text) Then
            ' Characters not allowed in file names become underscores, so the title "A/B: News?"
            ' is saved as "A_B_ News_.fwh".
            Dim historyName As String = FireWebBrowser.DocumentTitle
            For Each c As Char In IO.Path.GetInvalidFileNameChars()
                historyName = historyName.Replace(c, "_"c)
            Next
            ' Both branches write the same file, and StreamWriter replaces an existing one, so a
            ' later page with the same title overwrites the stored URL.
            If IO.Directory.Exists(Application.StartupPath & "\User Data\History\") Then
                Dim writer As New IO.StreamWriter(Application.StartupPath & "\User Data\History\" & historyName & ".fwh")
                writer.Write(FireWebBrowser.Url.ToString)

                writer.Close()

            Else

                IO.Directory.CreateDirectory(Application.StartupPath & "\User Data\History\")
                Dim writer As New IO.StreamWriter(Application.StartupPath & "\User Data\History\" & historyName & ".fwh")
                writer.Write(FireWebBrowser.Url.ToString)

                writer.Close()


            End If
        End If

        ' Outside private mode each completed load adds its URL to Autocomplete, once.
        If Not CBool(PrivateMode.Text) AndAlso Not My.Settings.Autocomplete.Contains(FireWebBrowser.Url.ToString) Then My.Settings.Autocomplete.Add(FireWebBrowser.Url.ToString)
    End Sub

    ''' <summary>
    ''' Enter searches by appending the escaped text to the searchengine prefix; with prefix P and
    ''' text "a b&amp;c" the address is P followed by "a%20b%26c".
    ''' </summary>
    Private Sub SearchBar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchBar.KeyDown
        ' Only the exact text "False" counts as normal mode here; any other text takes the private
        ' branch, which searches without adding to SearchHistory.
        If PrivateMode.Text = "False" Then
            If e.KeyCode = Keys.Enter Then


                If My.Settings.searchengine <> "MultiSearch" Then
                    ' The searchengine setting is used as a URL prefix, and the search text is
                    ' appended escaped for the address.
                    FireWebBrowser.Navigate(My.Settings.searchengine & System.Uri.EscapeDataString(SearchBar.Text))
                    My.Settings.SearchHistory.Add(SearchBar.Text)
                Else
                    ' MultiSearch does not navigate in this form and only shows the message.
                    MsgBox("FireWeb Multi Search Only works with Lightning Mode.")


                End If
                ' A normal engine search was stored above; a MultiSearch attempt is stored here.
                If My.Settings.searchengine = "MultiSearch" Then My.Settings.SearchHistory.Add(SearchBar.Text)

            End If
        Else
            If e.KeyCode = Keys.Enter Then


                If My.Settings.searchengine <> "MultiSearch" Then
                    FireWebBrowser.Navigate(My.Settings.searchengine & System.Uri.EscapeDataString(SearchBar.Text))

                Else
                    MsgBox("FireWeb Multi Search Only works with Lightning Mode.")


                End If

            End If

        End If
    End Sub

    Private Sub BackToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        FireWebBrowser.GoBack()
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click
        FireWebBrowser.GoForward()
    End Sub

    Private Sub ReloadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReloadToolStripMenuItem.Click
        FireWebBrowser.Refresh()
    End Sub

    Private Sub ViewSourceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewSourceToolStripMenuItem.Click
        ' The default ViewSource form instance is shown, then filled with the current page's raw
        ' HTML.
        ViewSource.Show()
        ViewSource.RichTextBox1.Text = FireWebBrowser.DocumentText

    End Sub

    Private Sub frmBrowser_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Each tabcountending entry is compared with the tab count; with 3 tabs and entries "2"
        ' and "3", the "3" entry moves Addtab 200 pixels left and the "2" entry leaves it in
        ' place.
        For Each entry As String In My.Settings.tabcountending
            If Form1.TabControl1.TabPages.Count <> entry Then
                Form1.Addtab.Location = New Point(Form1.Addtab.Location.X - 0, Form1.Addtab.Location.Y - 0)
            Else
                Form1.Addtab.Location = New Point(Form1.Addtab.Location.X - 200, Form1.Addtab.Location.Y - 0)
            End If


        Next


        ' Outside private mode the closing tab's URL is added to Form1.ListBox1.
        If PrivateMode.Text = "False" Then
            Form1.ListBox1.Items.Add(FireWebBrowser.Url.ToString)
        End If
    End Sub

    Private Sub frmBrowser_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The keyboard's Browser Home key loads the Homepage setting.
        If e.KeyCode = Keys.BrowserHome Then
            Me.FireWebBrowser.Navigate(My.Settings.Homepage)
        End If
    End Sub

    Private Sub frmBrowser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If My.Settings.HomeStart = True Then
            ' The fourth argument goes into the request's additional headers as a full
            ' "User-Agent:" header line.
            Me.FireWebBrowser.Navigate(My.Settings.Homepage, Nothing, Nothing, "User-Agent:Mozilla/5.0(Windows)Lightning Engine/1.0(KHTML/like Gecko)FireWeb/1.0 Chrome/20.0.1132.47")
        Else

            ' With HomeStart off, the built-in FireWeb_Search page resource is shown.
            Me.FireWebBrowser.DocumentText = My.Resources.FireWeb_Search
        End If

        ' The autocomplete sources are filled only here. Entries that DocumentCompleted and
        ' SearchBar_KeyDown add to the settings appear in forms loaded later.
        For Each s As String In My.Settings.Autocomplete
            Me.Addressbar.AutoCompleteCustomSource.Add(s)
        Next
        For Each s As String In My.Settings.SearchHistory
            Me.SearchBar.AutoCompleteCustomSource.Add(s)
        Next
        Dim Request As HttpWebRequest
        Request = HttpWebRequest.Create("http://www.google.com/")
        Request.UserAgent = ("Mozilla/5.0(Windows)Lightning Engine/1.0(KHTML/like Gecko)FireWeb/1.0 Chrome/20.0.1132.47")

    End Sub

    ''' <summary>
    ''' Shows or hides Panel1; it has no Return, so callers get Nothing.
    ''' </summary>
    Public Function Panelvisible(ByVal visible As Boolean)
        If visible = False Then
            Panel1.Visible = False
        Else
            Panel1.Visible = True
        End If
    End Function

    ''' <summary>
    ''' Shows or hides StatusStrip1 the same way and also returns Nothing.
    ''' </summary>
    Public Function ToolStripVisible(ByVal visible As Boolean)
        If visible = False Then
            StatusStrip1.Visible = False
        Else
            StatusStrip1.Visible = True
        End If
    End Function


    ''' <summary>
    ''' Counts elements whose Type attribute is "application/rss+xml" into NumFeeds and shows
    ''' Button1 only when at least one is found. NumFeeds is returned to 0 on every path, so each
    ''' call starts counting from zero.
    ''' </summary>
    Private Sub DetectFeeds()

        Dim Elem As HtmlElement
        Try
            For Each Elem In Me.FireWebBrowser.Document.All
                If Elem.GetAttribute("Type") = "application/rss+xml" Then NumFeeds += 1
            Next

            If NumFeeds = 0 Then
                Me.Button1.Visible = False


                Exit Sub
            Else
                NumFeeds = 0
                Me.Button1.Visible = True

            End If
        Catch ex As Exception
            NumFeeds = 0

            Me.Button1.Visible = False

        End Try
    End Sub
End Class
