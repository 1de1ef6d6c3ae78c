Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Xml
Imports Gecko

Partial Public Class frmLightningBrowser
    Inherits System.Windows.Forms.Form

    Friend WithEvents SearchBar As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Password As System.Windows.Forms.TextBox
    Friend WithEvents Username As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Addressbar As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GeckoWebBrowser1 As Gecko.GeckoWebBrowser

    ''' <summary>
    ''' Runs before each navigation. It sets the "Connecting..." title and shows PictureBox1, and
    ''' DocumentCompleted later hides it. It then runs these checks in order: the hXXp prompt, feed
    ''' interception, the blocklist, and the protection lists. Any check can set e.Cancel to True.
    ''' Later checks still run after an earlier one cancels, and only the hXXp "Yes" branch ever
    ''' sets Cancel back to False, before the others run.
    ''' </summary>
    Private Sub GeckoWebBrowser1_Navigating(ByVal sender As Object, ByVal e As Gecko.GeckoNavigatingEventArgs) Handles GeckoWebBrowser1.Navigating
        Me.Text = "Connecting..."
        PictureBox1.Visible = True


        'hXXp Warning

        If e.Uri.ToString.StartsWith("hXXp://") Then
            Dim mw = MessageBox.Show("The Protocol hXXp refers to malware or hacking site.Are your sure want to visit this site", "hXXp Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Select Case mw
                Case Windows.Forms.DialogResult.No
                    e.Cancel = True
                Case Windows.Forms.DialogResult.Yes
                    e.Cancel = False

            End Select
        End If
        ' The address bar is updated before any check runs, so a navigation that is later
        ' cancelled still leaves its URI shown here. Setting this text also raises
        ' Addressbar_TextChanged.
        Me.Addressbar.Text = e.Uri.ToString()

        Dim feedUrl As String

        If Not e.Uri.ToString.StartsWith("file://") Then
            If e.Uri.ToString.EndsWith(".xml") Then
                ' The real navigation is cancelled and the browser is pointed at about:blank, so
                ' the raw XML is not rendered. The feed is shown in a separate reader tab instead.
                e.Cancel = True
                GeckoWebBrowser1.Navigate("about:blank")
                feedUrl = e.Uri.ToString
                Dim channel As Rss.RssChannel
                Try
                    Dim rssfeed As Rss.RssFeed = Rss.RssFeed.Read(feedUrl)

                    ' Only the first channel is used. A feed with no channels makes Channels(0)
                    ' throw, which lands in the Catch with any read or parse failure.
                    channel = rssfeed.Channels(0)
                Catch ex As Exception
                    ' No feed with a channel could be read from this address.
                    GeckoWebBrowser1.LoadHtml("<HTML><BODY BGCOLOR=ORANGE><H1>FireWeb - Error Loading Page</H1></body></html>")
                    Exit Sub
                End Try

                ' The reader tab is created only after the feed parsed, so a failed read adds no
                ' tab.
                Dim reader As New RSSREADER
                Form1.TabControl1.TabPages.Add(reader)

                ' Each tabcount entry is compared with the new page count through an implicit
                ' string-to-number conversion. Example: tabcount holds "3" and the reader makes
                ' the third page, so Addtab moves 200 pixels right. Non-matching entries add 0, so
                ' they leave it where it is, and every matching entry shifts it again.
                For Each entry As String In My.Settings.tabcount
                    If Form1.TabControl1.TabPages.Count <> entry Then

                        Form1.Addtab.Location = New System.Drawing.Point(Form1.Addtab.Location.X + 0, Form1.Addtab.Location.Y + 0)

                    Else
                        Form1.Addtab.Location = New System.Drawing.Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)


                    End If
                Next

                ' The list is bound after the tab is added, and it shows the items of the first
                ' channel only.
                reader.ListBox1.DataSource = channel.Items

            End If
            ' Same flow as the .xml branch, for addresses ending in .rss. A URI cannot end with
            ' both, so at most one of the two branches runs.
            If e.Uri.ToString.EndsWith(".rss") Then
                e.Cancel = True
                GeckoWebBrowser1.Navigate("about:blank")

                feedUrl = e.Uri.ToString
                Dim channel As Rss.RssChannel
                Try
                    Dim rssfeed As Rss.RssFeed = Rss.RssFeed.Read(feedUrl)

                    channel = rssfeed.Channels(0)
                Catch ex As Exception
                    ' No feed with a channel could be read from this address.
                    GeckoWebBrowser1.LoadHtml("<HTML><BODY BGCOLOR=ORANGE><H1>FireWeb - Error Loading Page</H1></body></html>")
                    Exit Sub
                End Try

                Dim reader As New RSSREADER
                Form1.TabControl1.TabPages.Add(reader)

                For Each entry As String In My.Settings.tabcount
                    If Form1.TabControl1.TabPages.Count <> entry Then

                        Form1.Addtab.Location = New System.Drawing.Point(Form1.Addtab.Location.X + 0, Form1.Addtab.Location.Y + 0)

                    Else
                        Form1.Addtab.Location = New System.Drawing.Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)


                    End If
                Next

                reader.ListBox1.DataSource = channel.Items


            End If

        End If


        'URL Blocklist
        For Each BlocklistItem As String In My.Settings.Blocklist
            If e.Uri.ToString = BlocklistItem Then

                e.Cancel = True
                MsgBox("This site is Blocked by Blocklist!")
                ' Each matching entry shows the message box and loads the resource page.
                GeckoWebBrowser1.LoadHtml(My.Resources.Blocklist)

            End If
        Next

        ' The SiteProtection flag gates every list below and is toggled from the protection menu
        ' item. These lists use Contains, so an entry matches anywhere in the URI text, including
        ' the path and query.
        If My.Settings.SiteProtection = True Then

            For Each Hackingsite As String In My.Settings.HackingSites
                If e.Uri.ToString.Contains(Hackingsite) Then
                    e.Cancel = True
                    GeckoWebBrowser1.LoadHtml("<html><title>Hacking Site</title><body bgcolor=orange><h1>This is a Hacking Site.</h1></body></html>")
                End If

            Next
            For Each dangeroussite As String In My.Settings.DangerousSite

                If e.Uri.ToString.Contains(dangeroussite) Then
                    e.Cancel = True

                    GeckoWebBrowser1.LoadHtml("<html><title>Dangerous Site</title><body bgcolor=orange><h1>This is a Dangerous Site.</h1></body></html>")

                End If
            Next

            For Each download As String In My.Settings.DangerousDownload

                If e.Uri.ToString.Contains(download) Then
                    e.Cancel = True
                    GeckoWebBrowser1.LoadHtml("<html><title>Dangerous Downloads</title><body bgcolor=orange><h1>This is a Dangerous Download.</h1></body></html>")

                End If
            Next

            For Each trackingSite As String In My.Settings.TrackingSites
                If e.Uri.ToString.Contains(trackingSite) Then
                    e.Cancel = True
                    GeckoWebBrowser1.LoadHtml("<html><title>Tracking Site</title><body bgcolor=orange><h1>This is a Tracking Site.</h1></body></html>")

                End If

            Next


            ' This loop needs exact equality. An entry equal to the whole URI also passes the
            ' Contains test in the next loop over the same list, so such a URI gets this box and
            ' then the warning page.
            For Each malwareDomain As String In My.Settings.MalwareDomain

                If e.Uri.ToString = malwareDomain Then
                    e.Cancel = True

                    MessageBox.Show("This is a malware site", "FireWeb", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

            Next

            For Each maldomain As String In My.Settings.MalwareDomain
                ' The host is tested separately from the full text. A match here shows a box,
                ' while a match in the full text loads the warning page.
                If e.Uri.Host.Contains(maldomain) Then
                    e.Cancel = True

                    MessageBox.Show("This is a malware site", "FireWeb", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

                If e.Uri.ToString.Contains(maldomain) Then
                    e.Cancel = True

                    GeckoWebBrowser1.LoadHtml(My.Resources.MalwarePageWarning)
                End If
            Next

            For Each malurl As String In My.Settings.MalwareURL
                If e.Uri.Host.Contains(malurl) Then
                    e.Cancel = True
                    GeckoWebBrowser1.LoadHtml(My.Resources.MalwarePageWarning)
                End If
                If e.Uri.ToString.Contains(malurl) Then
                    e.Cancel = True

                    GeckoWebBrowser1.LoadHtml(My.Resources.MalwarePageWarning)
                End If
            Next

        End If


    End Sub

    ''' <summary>
    ''' The prompt appears only while UseRedirect is on. Answering No cancels the redirect, and with
    ''' the setting off every redirect proceeds silently.
    ''' </summary>
    Private Sub GeckoWebBrowser1_Redirecting(ByVal sender As Object, ByVal e As Gecko.GeckoRedirectingEventArgs) Handles GeckoWebBrowser1.Redirecting
        If My.Settings.UseRedirect = True Then

            Dim mw = MessageBox.Show("You are redirecting to " & e.Uri.ToString() & ".Are Your Sure want to redirect to this site.", "Redirect Notice", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Select Case mw
                Case Windows.Forms.DialogResult.No
                    e.Cancel = True
                Case Windows.Forms.DialogResult.Yes
                    e.Cancel = False

            End Select
        End If
    End Sub

    Private Sub GeckoWebBrowser1_StatusTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeckoWebBrowser1.StatusTextChanged
        ' The status label mirrors the engine's status text whenever it changes.
        Me.ToolStripStatusLabel1.Text = GeckoWebBrowser1.StatusText


    End Sub

    Private Sub OpenInNewTabToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenInNewTabToolStripMenuItem.Click
        ' The link is taken from the document's active, focused element, and its raw href
        ' attribute is read rather than a resolved URL.
        Dim linkSelected As String = (CType(GeckoWebBrowser1.Document, GeckoDomDocument).ActiveElement()).GetAttribute("href")


        Dim newBrowser As New frmLightningBrowser
        Form1.TabControl1.TabPages.Add(newBrowser)
        ' A root-relative href gets the current document's domain prefixed, with no scheme. Domain
        ' "example.com" and href "/news" give "example.com/news". Dom is a shared setting that
        ' Button18 and Button20 also overwrite.
        If linkSelected.StartsWith("/") Then
            My.Settings.Dom = Me.GeckoWebBrowser1.Document.Domain
            ' Each new tab pushes the Addtab button 200 pixels right.
            Form1.Addtab.Location = New System.Drawing.Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)


            newBrowser.GeckoWebBrowser1.Navigate(My.Settings.Dom + linkSelected)

        Else
            Form1.Addtab.Location = New System.Drawing.Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)

            ' Any href not starting with "/" is passed as it stands, including page-relative
            ' paths.
            newBrowser.GeckoWebBrowser1.Navigate(linkSelected)
        End If

    End Sub


    Private Sub CopyLinkLocationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyLinkLocationToolStripMenuItem.Click
        Dim linkSelected As String = (CType(GeckoWebBrowser1.Document, GeckoDomDocument).ActiveElement()).GetAttribute("href")

        Clipboard.SetText(linkSelected)

    End Sub

    Private Sub SaveLinkToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveLinkToolStripMenuItem.Click
        Dim linkSelected As String = (CType(GeckoWebBrowser1.Document, GeckoDomDocument).ActiveElement()).GetAttribute("href")

        ' The download form opens with the href prefilled. The actual download is left to that
        ' form.
        Dim Download As New AddDownload

        Download.ComboBox1.Text = linkSelected
        Download.Show()

    End Sub

    Private Sub RedirectNoticeSecurityToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RedirectNoticeSecurityToolStripMenuItem.Click
        ' Flips the flag that GeckoWebBrowser1_Redirecting reads at the next redirect.
        If My.Settings.UseRedirect = False Then
            My.Settings.UseRedirect = True
        Else
            My.Settings.UseRedirect = False
        End If

    End Sub


    Private Sub GeckoWebBrowser1_JavascriptError(ByVal sender As Object, ByVal e As Gecko.JavascriptErrorEventArgs) Handles GeckoWebBrowser1.JavascriptError

        ' The message box appears only while ShowJSError is on, and that flag is flipped by the
        ' menu handler below.
        If My.Settings.ShowJSError = True Then
            'JAVASCRIPT ERROR REPORTER

            MessageBox.Show("This Page contains Javascript error.Error number:" & e.ErrorNumber & ".Line:" & e.Line & "Error:" & e.Message, "Javascript Error", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)


        End If
    End Sub

    Private Sub ShowJavascriptErrorsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowJavascriptErrorsToolStripMenuItem.Click
        If My.Settings.ShowJSError = False Then
            My.Settings.ShowJSError = True
        Else
            My.Settings.ShowJSError = False
        End If

    End Sub

    Private Sub ProtectionAgainstMalwareHackingTrackingAndPhishingSitesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtectionAgainstMalwareHackingTrackingAndPhishingSitesToolStripMenuItem.Click
        ' Flips the flag that gates the protection lists in GeckoWebBrowser1_Navigating.
        If My.Settings.SiteProtection = False Then
            My.Settings.SiteProtection = True
        Else
            My.Settings.SiteProtection = False
        End If
    End Sub

    Private Sub GeckoWebBrowser1_CreateWindow2(ByVal sender As Object, ByVal e As Gecko.GeckoCreateWindow2EventArgs) Handles GeckoWebBrowser1.CreateWindow2
        ' While enabled, every new-window request is cancelled, whatever its origin.
        If My.Settings.PopupBlocker = True Then

            e.Cancel = True
            MsgBox("FireWeb Popup Blocker has blocked Popups.")
        End If
    End Sub

    Private Sub Addressbar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Addressbar.TextChanged
        ' With FasterNavigating on, every text change navigates. Typing "abc" navigates to "a",
        ' "ab" and "abc" in turn. Text set by code, by a drop or by the navigation handlers also
        ' triggers it.
        If My.Settings.FasterNavigating = True Then
            Me.GeckoWebBrowser1.Navigate(Me.Addressbar.Text)

        End If
    End Sub

    Private Sub SearchBar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchBar.TextChanged
        If My.Settings.FasterSearch = True Then
            ' The escaped text is appended directly to the searchengine setting, so "a b" adds
            ' "a%20b". The setting must already end where the query text belongs.
            Me.GeckoWebBrowser1.Navigate(My.Settings.searchengine & System.Uri.EscapeDataString(Me.SearchBar.Text))

        End If
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'AUTO-FILL FEATURE IN SETTINGS

        If Me.CheckBox1.Checked = True Then
            ' The site fill settings hold one username, one password and one site name. Saving
            ' here replaces whatever DomSubmit or an earlier save stored. The password goes
            ' through Protect before storing.
            My.Settings.EnableSiteFill = True
            My.Settings.UsernameFill = Me.Username.Text
            My.Settings.PasswordFill = Protect(Me.Password.Text)
            My.Settings.AutoFillSite = Me.ComboBox1.Text

        Else
            ' Unchecking only disables filling. The stored username, password and site are kept.
            My.Settings.EnableSiteFill = False

        End If
    End Sub


    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Panel4.Visible = False

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Panel4.Visible = True
        ' The browser control is raised in its container's z-order after Panel4 is shown.
        GeckoWebBrowser1.BringToFront()

    End Sub

    ''' <summary>
    ''' Every form submission prompts, but values are captured only when the domain equals the exact
    ''' host string below. The elements are found by id, and the password is passed through Protect.
    ''' </summary>
    Private Sub GeckoWebBrowser1_DomSubmit(ByVal sender As Object, ByVal e As Gecko.GeckoDomEventArgs) Handles GeckoWebBrowser1.DomSubmit
        'Username & Password Getter

        If MsgBox("Save Username and Password", MsgBoxStyle.YesNo, "Save Username and Password") = MsgBoxResult.Yes Then

            If Me.GeckoWebBrowser1.Document.Domain = "accounts.google.com" Then

                My.Settings.UsernameFill = CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementById("Email").GetAttribute("value")

                My.Settings.PasswordFill = Protect(CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementById("Passwd").GetAttribute("value"))

            End If

        End If

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Only the block whose stored site name matches runs. Its domain test uses StartsWith,
        ' unlike DomSubmit's exact check. Values go into each element's value attribute, and the
        ' stored password is read back through Unprotect.
        If My.Settings.EnableSiteFill = True Then
            'Google Accounts
            If My.Settings.AutoFillSite = "Google Accounts" Then
                If Me.GeckoWebBrowser1.Document.Domain.StartsWith("accounts.google.com") Then

                    CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementById("Email").SetAttribute("value", My.Settings.UsernameFill)
                    CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementById("Passwd").SetAttribute("value", Unprotect(My.Settings.PasswordFill))

                End If

            End If

            'YahooMail 
            If My.Settings.AutoFillSite = "Yahoo Mail" Then
                If Me.GeckoWebBrowser1.Document.Domain.StartsWith("login.yahoo.com") Then

                    CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementById("username").SetAttribute("value", My.Settings.UsernameFill)
                    CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementById("Passwd").SetAttribute("value", Unprotect(My.Settings.PasswordFill))

                End If

            End If
            'Live Mail
            If My.Settings.AutoFillSite = "Live Mail" Then
                If Me.GeckoWebBrowser1.Document.Domain.StartsWith("login.live.com") Then

                    CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementById("i0116").SetAttribute("value", My.Settings.UsernameFill)
                    CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementById("i0118").SetAttribute("value", Unprotect(My.Settings.PasswordFill))
                End If
            End If

            'Facebook
            If My.Settings.AutoFillSite = "FaceBook" Then
                If Me.GeckoWebBrowser1.Document.Domain.StartsWith("www.facebook.com") Then

                    CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementById("email").SetAttribute("value", My.Settings.UsernameFill)
                    CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementById("pass").SetAttribute("value", Unprotect(My.Settings.PasswordFill))

                End If
            End If

            'Twitter

            If My.Settings.AutoFillSite = "Twitter" Then
                If Me.GeckoWebBrowser1.Document.Domain.StartsWith("twitter.com") Then

                    CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementById("signin-email").SetAttribute("value", My.Settings.UsernameFill)
                    CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementById("signin-password").SetAttribute("value", Unprotect(My.Settings.PasswordFill))

                End If
            End If


        End If


    End Sub

    Private Sub EditorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditorToolStripMenuItem.Click
        'Text EDITOR

        GeckoWebBrowser1.Document.Body.ContentEditable = ""


    End Sub

    Private Sub CaptureWholePageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CaptureWholePageToolStripMenuItem.Click
        ' The editor is shown before its image is assigned. The bitmap is sized to the body's
        ' offset size, so it covers the laid-out body rather than just the visible area.
        Dim editor As New ImageEditor
        editor.Show()

        Dim image As Bitmap = GeckoWebBrowser1.GetBitmap(GeckoWebBrowser1.Document.Body.OffsetWidth, GeckoWebBrowser1.Document.Body.OffsetHeight)
        editor.PictureBox1.Image = image

    End Sub

    Private Sub CaptureVisibleRegionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CaptureVisibleRegionToolStripMenuItem.Click
        Dim editor As New ImageEditor
        editor.Show()

        ' Uses the control's own size, so only the area currently on screen is captured.
        Dim image As Bitmap = GeckoWebBrowser1.GetBitmap(GeckoWebBrowser1.Width, GeckoWebBrowser1.Height)
        editor.PictureBox1.Image = image

    End Sub


    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim newBrowser As New frmLightningBrowser
        Form1.TabControl1.TabPages.Add(newBrowser)
        ' Opens a new tab with a report page for the current document's domain appended to a fixed
        ' address. Addtab shifts 200 pixels as with other new tabs.
        My.Settings.Dom = Me.GeckoWebBrowser1.Document.Domain
        Form1.Addtab.Location = New System.Drawing.Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)


        newBrowser.GeckoWebBrowser1.Navigate("http://www.avgthreatlabs.com/sitereports/domain/" & Me.GeckoWebBrowser1.Document.Domain)


    End Sub


    ''' <summary>
    ''' Can only show Panel1. Passing False changes nothing, and the function returns no value.
    ''' Panelvisible below sets visibility either way.
    ''' </summary>
    Function visiblepanel(ByVal visible As Boolean)

        If (visible) Then

            Me.Panel1.Visible = True

        End If


    End Function

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click

        ' The detection form is shown first and filled as matches are found. Only link elements
        ' whose type is exactly "application/rss+xml" count, and their raw href is listed.
        Dim form As New frmDetectRSS
        form.Show()

        'Detect Webfeed
        For Each element As Gecko.GeckoHtmlElement In CType(Me.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument).GetElementsByTagName("link")

            If element.GetAttribute("type") = "application/rss+xml" Then

                form.ListBox1.Items.Add(element.GetAttribute("href"))

                ' The label is set only inside a match, after an item has been added. When no link
                ' matches, the label keeps whatever text the form already had.
                If form.ListBox1.Items.Count = 0 Then

                    form.Label1.Text = "No feeds detected from this site."

                Else

                    form.Label1.Text = "The following items are the feeds detected from this site."

                End If

            End If
        Next

    End Sub

    Private Sub SearchBar_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SearchBar.DragEnter
        ' Only text drops are accepted. Dropping sets Text, which can navigate at once through the
        ' Faster* TextChanged handlers.
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub SearchBar_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SearchBar.DragDrop
        SearchBar.Text = e.Data.GetData(DataFormats.Text)
    End Sub

    Private Sub AddressBar_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Addressbar.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub AddressBar_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Addressbar.DragDrop
        Addressbar.Text = e.Data.GetData(DataFormats.Text)
    End Sub

    Private Sub GeckoWebBrowser1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles GeckoWebBrowser1.DragEnter
        ' File drops only. Of several files, just the first path is navigated to.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub GeckoWebBrowser1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles GeckoWebBrowser1.DragDrop
        Dim droppedFiles As String() = TryCast(e.Data.GetData(DataFormats.FileDrop), String())
        If droppedFiles IsNot Nothing AndAlso droppedFiles.Length > 0 Then
            GeckoWebBrowser1.Navigate(droppedFiles(0))
        End If
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim newBrowser As New frmLightningBrowser
        Form1.TabControl1.TabPages.Add(newBrowser)
        My.Settings.Dom = Me.GeckoWebBrowser1.Document.Domain
        Form1.Addtab.Location = New System.Drawing.Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)


        ' The whole current URL is percent-escaped and passed as the u parameter. The source
        ' language is auto and the target is English.
        newBrowser.GeckoWebBrowser1.Navigate("http://translate.google.com/translate?sl=auto&tl=en&js=n&prev=_t&hl=en&ie=UTF-8&eotf=1&u=" & System.Uri.EscapeDataString(Me.GeckoWebBrowser1.Url.ToString))


    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Both branches write the same file, and the Else branch creates the folder first. The
        ' name comes from the page title and the content is just the URL. A page with the same
        ' title replaces the earlier bookmark, because this StreamWriter constructor overwrites.
        If Directory.Exists(Application.StartupPath & "\User Data\Bookmarks\") Then

            Dim bookmark As New System.IO.StreamWriter(Application.StartupPath & "\User Data\Bookmarks\" & BookmarkFileName(Me.GeckoWebBrowser1.DocumentTitle) & ".fwbook")

            bookmark.Write(Me.GeckoWebBrowser1.Url.ToString)
            bookmark.Close()

        Else

            Directory.CreateDirectory(Application.StartupPath & "\User Data\Bookmarks\")

            Dim bookmark As New System.IO.StreamWriter(Application.StartupPath & "\User Data\Bookmarks\" & BookmarkFileName(Me.GeckoWebBrowser1.DocumentTitle) & ".fwbook")

            bookmark.Write(Me.GeckoWebBrowser1.Url.ToString)
            bookmark.Close()
        End If

        MsgBox("This Page is Bookmarked")

    End Sub

    ''' <summary>
    ''' Each character that is invalid in file names becomes "_", so "A/B: News" gives "A_B_ News"
    ''' on Windows. A null title gives an empty name, and the bookmark is then saved as just
    ''' ".fwbook".
    ''' </summary>
    Private Function BookmarkFileName(ByVal title As String) As String
        Dim name As String = If(title, String.Empty)
        For Each c As Char In Path.GetInvalidFileNameChars()
            name = name.Replace(c, "_"c)
        Next
        Return name
    End Function


    Private Sub GeckoWebBrowser1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Addressbar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Addressbar.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter navigates to the typed text as it stands, with no search fallback.
            GeckoWebBrowser1.Navigate(Addressbar.Text)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GeckoWebBrowser1.Navigate(Addressbar.Text)
    End Sub

    Private Sub SearchBar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchBar.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The search is navigated first. The query is added to SearchHistory only while the
            ' PrivateMode control's text is exactly "False".
            GeckoWebBrowser1.Navigate(My.Settings.searchengine & System.Uri.EscapeDataString(SearchBar.Text))
            If PrivateMode.Text = "False" Then My.Settings.SearchHistory.Add(SearchBar.Text)
        End If
    End Sub

    Private Sub GeckoWebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeckoWebBrowser1.DocumentCompleted
        ' An empty title falls back to the URL for the window text.
        If GeckoWebBrowser1.DocumentTitle <> String.Empty Then
            Me.Text = GeckoWebBrowser1.DocumentTitle
        Else
            Me.Text = GeckoWebBrowser1.Url.ToString()
        End If
        Addressbar.Text = GeckoWebBrowser1.Url.ToString()
        ' Hides the loading indicator that GeckoWebBrowser1_Navigating showed.
        PictureBox1.Visible = False
        ' The main window title changes only for the selected tab. A page titled "News" gives
        ' "News - " followed by the product name.
        If Form1.TabControl1.SelectedForm Is Me Then Form1.Text = Me.Text & " - " & Application.ProductName
    End Sub

    ''' <summary>
    ''' Sets Panel1 visible or hidden. Other forms call these public members to toggle this tab's
    ''' panel, status strip and find bar.
    ''' </summary>
    Public Function Panelvisible(ByVal visible As Boolean)
        Panel1.Visible = visible
    End Function

    Public Function ToolStripVisible(ByVal visible As Boolean)
        StatusStrip1.Visible = visible
    End Function

    Public Sub showfindbar()
        FindPanel.Visible = True
        FindText.Focus()
    End Sub

    Private Sub FindButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindButton.Click
        ' Only reports whether the body text contains the search, ignoring case under the current
        ' culture. Nothing is highlighted or scrolled to.
        If GeckoWebBrowser1.Document.Body.TextContent.IndexOf(FindText.Text, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
            ToolStripStatusLabel1.Text = "Found """ & FindText.Text & """ on this page."
        Else
            ToolStripStatusLabel1.Text = """" & FindText.Text & """ is not on this page."
        End If
    End Sub
End Class
