' Handles a browser tab's mouse gestures, context menus, clipboard actions, link and image
' commands, source editor panel and toolbar look, all around the FireWebBrowser control. The two
' document mouse handlers keep Ele, the page element last found under the pointer.
' StatusTextChanged picks the context menu from Ele and the hovered link, and the image and link
' commands read Ele or the document's focused element. New tabs are new frmBrowser forms added to
' Form1.TabControl1, with Form1.Addtab shifted right each time. Speed dials, link prefixes,
' bookmarks and the search prefix live in My.Settings, and selected text reaches the search and
' translate commands through the clipboard.
Imports ElreVex.FireWebAppManager, System.Net, System.IO, System.Security.Cryptography, System.Text

Partial Public Class frmBrowser
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ele is read here before it is refreshed at the end, so the tag tests use the element found
    ''' by the last MouseMove or press. MouseButtonsPressed must equal a whole combination, so Left
    ''' alone does not match the Left+Middle gesture.
    ''' </summary>
    Private Sub CurrentDocument_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.HtmlElementEventArgs) Handles CurrentDocument.MouseDown
        ' The browser's own context menu is turned on only for a right press on an INPUT; every
        ' other press turns it off, so the ContextMenuStrip set by StatusTextChanged is shown.
        If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Right And Ele.TagName = ("INPUT") Then
            FireWebBrowser.IsWebBrowserContextMenuEnabled = True
        Else
            FireWebBrowser.IsWebBrowserContextMenuEnabled = False
        End If
        ' A right press on an IMG swaps in the image menu, overriding what StatusTextChanged set.
        If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Right And Ele.TagName = ("IMG") Then
            FireWebBrowser.ContextMenuStrip = ContextMenuStrip6
        End If

        ' Adding two distinct flag values gives the same bits as combining them with Or, so this
        ' matches exactly Right and Middle held together.
        If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Right + Windows.Forms.MouseButtons.Middle Then
            FireWebBrowser.GoForward()
        End If
        If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Left + Windows.Forms.MouseButtons.Middle Then
            FireWebBrowser.GoBack()
        End If
        If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Left + Windows.Forms.MouseButtons.Right Then
            FireWebBrowser.Refresh()
        End If
        ' StatusText holds the text the control shows for the hovered link, so a "goto:SpeedN"
        ' link in the page acts as speed dial slot N.
        If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Left Then
            If FireWebBrowser.StatusText = ("goto:Speed1") Then
                ' A saved address is opened at once. An empty slot asks for one instead, and the
                ' page's favicon is downloaded whether or not a value was entered.
                If My.Settings.Speed1 <> String.Empty Then
                    FireWebBrowser.Navigate(My.Settings.Speed1)
                Else
                    Dim Dial1 As String
                    ' InputBox returns an empty string when cancelled, so the slot stays empty and
                    ' the next click asks again.
                    Dial1 = InputBox("Enter a value")
                    If Dial1 <> String.Empty Then
                        My.Settings.Speed1 = Dial1
                    End If
                    My.Computer.Network.DownloadFile("http://" & FireWebBrowser.Document.Domain & "/favicon.ico", "\User Data\Speed Dial\Speed1.ico")
                End If
            End If
        End If
        ' Slots 2 to 4 repeat slot 1 with their own setting and icon file name.
        If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Left Then
            If FireWebBrowser.StatusText = ("goto:Speed2") Then
                If My.Settings.Speed2 <> String.Empty Then
                    FireWebBrowser.Navigate(My.Settings.Speed2)
                Else
                    Dim Dial2 As String
                    Dial2 = InputBox("Enter a value")
                    If Dial2 <> String.Empty Then
                        My.Settings.Speed2 = Dial2
                    End If
                    My.Computer.Network.DownloadFile("http://" & FireWebBrowser.Document.Domain & "/favicon.ico", "\User Data\Speed Dial\Speed2.ico")
                End If
            End If
        End If
        If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Left Then
            If FireWebBrowser.StatusText = ("goto:Speed3") Then
                If My.Settings.Speed3 <> String.Empty Then
                    FireWebBrowser.Navigate(My.Settings.Speed3)
                Else
                    Dim Dial3 As String
                    Dial3 = InputBox("Enter a value")
                    If Dial3 <> String.Empty Then
                        My.Settings.Speed3 = Dial3
                    End If
                    My.Computer.Network.DownloadFile("http://" & FireWebBrowser.Document.Domain & "/favicon.ico", "\User Data\Speed Dial\Speed3.ico")
                End If
            End If
        End If
        If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Left Then
            If FireWebBrowser.StatusText = ("goto:Speed4") Then
                If My.Settings.Speed4 <> String.Empty Then
                    FireWebBrowser.Navigate(My.Settings.Speed4)
                Else
                    Dim Dial4 As String
                    Dial4 = InputBox("Enter a value")
                    If Dial4 <> String.Empty Then
                        My.Settings.Speed4 = Dial4
                    End If
                    My.Computer.Network.DownloadFile("http://" & FireWebBrowser.Document.Domain & "/favicon.ico", "\User Data\Speed Dial\Speed4.ico")
                End If
            End If
        End If
        If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Left Then
            ' A link whose status text starts with "javascript:window.close" closes this form
            ' instead of running in the page.
            If FireWebBrowser.StatusText.StartsWith("javascript:window.close") Then
                Me.Close()
            End If
        End If
        ' One tab is opened for the first matching prefix in LinkStarting.
        For Each startsWith As String In My.Settings.LinkStarting
            If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Middle Then
                If FireWebBrowser.StatusText.StartsWith(startsWith) Then
                    ' The new tab is added before it navigates, and it opens the full status text,
                    ' which is the hovered link's address.
                    Dim browser As New frmBrowser()
                    Form1.TabControl1.TabPages.Add(browser)
                    ' The add-tab button moves 200 pixels right for the tab opened here.
                    Form1.Addtab.Location = New Point((Form1.Addtab.Location.X + 200), (Form1.Addtab.Location.Y + 0))
                    browser.FireWebBrowser.Navigate(FireWebBrowser.StatusText)
                    Exit For
                End If
            End If
        Next
        ' GetElementFromPoint takes MousePosition in document coordinates; the stored element
        ' drives the next menu choice and the image commands.
        Ele = CurrentDocument.GetElementFromPoint(e.MousePosition)
    End Sub
    Private Sub CurrentDocument_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.HtmlElementEventArgs) Handles CurrentDocument.MouseMove
        ' Any error while locating the element is skipped, so Ele keeps its previous value.
        On Error Resume Next
        Ele = CurrentDocument.GetElementFromPoint(e.MousePosition)
    End Sub

    Public Sub WriteShortcut(ByVal url As String, ByVal filename As String)
        My.Computer.FileSystem.WriteAllText(filename, String.Format("[InternetShortcut]{0}URL={1}{0}", vbNewLine, url), False)
    End Sub

    Private Sub CreateShortcutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateShortcutToolStripMenuItem.Click
        ' The shortcut lands on the desktop, named after the page title made safe by ToFileName.
        WriteShortcut(FireWebBrowser.Url.ToString, IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Desktop, ToFileName(FireWebBrowser.DocumentTitle) & ".url"))
    End Sub

    ''' <summary>
    ''' Replaces each character that is invalid in a file name with an underscore, keeping the
    ''' length. For example "A/B: C" becomes "A_B_ C" on Windows; an empty title stays empty.
    ''' </summary>
    Private Shared Function ToFileName(ByVal title As String) As String
        Dim name As New StringBuilder(title)
        For Each c As Char In IO.Path.GetInvalidFileNameChars()
            name.Replace(c, "_"c)
        Next
        Return name.ToString()
    End Function

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        ' Focus first so the keystrokes reach the address bar; Send returns without waiting for
        ' them to be handled.
        Addressbar.Focus()
        SendKeys.Send("^x")
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        Addressbar.Focus()
        SendKeys.Send("^c")
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        Addressbar.Focus()
        SendKeys.Send("^v")
    End Sub

    Private Sub PasteAndGoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteAndGoToolStripMenuItem.Click
        Addressbar.Focus()
        ' SendWait waits until the paste is processed, so Addressbar.Text already holds the pasted
        ' text when Navigate reads it.
        SendKeys.SendWait("^v")
        FireWebBrowser.Navigate(Addressbar.Text)
    End Sub

    Private Sub PasteAndSearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteAndSearchToolStripMenuItem.Click
        Addressbar.Focus()
        SendKeys.SendWait("^v")
        ' EscapeDataString percent-encodes the query, so "a b&c" is sent as "a%20b%26c" and cannot
        ' split the query string.
        FireWebBrowser.Navigate("http://www.google.com/search?q=" & System.Uri.EscapeDataString(Addressbar.Text))
    End Sub

    ''' <summary>
    ''' These five handlers mirror the address bar edit actions for the search bar.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        SearchBar.Focus()
        SendKeys.Send("^x")
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        SearchBar.Focus()
        SendKeys.Send("^c")
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        SearchBar.Focus()
        SendKeys.Send("^v")
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        SearchBar.Focus()
        SendKeys.SendWait("^v")
        ' After the paste completes, the search bar text is opened as an address, not as a search.
        FireWebBrowser.Navigate(SearchBar.Text)
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        SearchBar.Focus()
        SendKeys.SendWait("^v")
        FireWebBrowser.Navigate("http://www.google.com/search?q=" & System.Uri.EscapeDataString(SearchBar.Text))
    End Sub

    Private Sub FireWebBrowser_StatusTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FireWebBrowser.StatusTextChanged
        ' The status bar shows the same text the control reports, usually the hovered link.
        ToolStripStatusLabel1.Text = FireWebBrowser.StatusText
        ' Order matters here: each later block overrides the menu chosen above. A SPAN gets the
        ' text menu with the selected-text actions hidden. A link matching LinkStarting then gets
        ' ContextMenuStrip2. A tag listed in TextTags finally gets the text menu with those
        ' actions shown, even over a link or a SPAN. Before the pointer has met an element, Ele is
        ' Nothing and the page menu stays.
        If Ele IsNot Nothing AndAlso Ele.TagName = ("SPAN") Then
            FireWebBrowser.ContextMenuStrip = ContextMenuStrip5
            SearchGoogleForSelectedTextToolStripMenuItem.Visible = False
            SearchBingForSelectedTextToolStripMenuItem.Visible = False
            GoToSelectedTextToolStripMenuItem.Visible = False
            TranslateSelectedTextToolStripMenuItem.Visible = False
        Else
            FireWebBrowser.ContextMenuStrip = ContextMenuStrip1
        End If
        ' The form caption shows "Connecting..." while loading, else the title;
        ' frmBrowser_TextChanged copies it to Form1's caption.
        If FireWebBrowser.ReadyState = WebBrowserReadyState.Loading Then
            Me.Text = "Connecting..."
        Else
            Me.Text = FireWebBrowser.DocumentTitle
        End If
        For Each startsWith As String In My.Settings.LinkStarting
            ' There is no Exit For, but every match sets the same menu, so the result equals a
            ' single match.
            If FireWebBrowser.StatusText.StartsWith(startsWith) Then
                FireWebBrowser.ContextMenuStrip = ContextMenuStrip2
            End If
        Next
        For Each text_tag As String In My.Settings.TextTags
            If Ele IsNot Nothing AndAlso Ele.TagName = text_tag Then
                FireWebBrowser.ContextMenuStrip = ContextMenuStrip5
                SearchGoogleForSelectedTextToolStripMenuItem.Visible = True
                SearchBingForSelectedTextToolStripMenuItem.Visible = True
                GoToSelectedTextToolStripMenuItem.Visible = True
                TranslateSelectedTextToolStripMenuItem.Visible = True
            End If
        Next
    End Sub

    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        ' Focus moves to the page first so the keystrokes act on the page selection rather than on
        ' a toolbar box.
        FireWebBrowser.Focus()
        SendKeys.Send("^x")
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        FireWebBrowser.Focus()
        SendKeys.Send("^c")
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        FireWebBrowser.Focus()
        SendKeys.Send("^v")
    End Sub

    Private Sub SearchGoogleForSelectedTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchGoogleForSelectedTextToolStripMenuItem.Click
        ' The copy command puts the page selection on the clipboard, which is read back to build
        ' the query; the user's clipboard is replaced.
        FireWebBrowser.Document.ExecCommand("Copy", False, "Value")
        FireWebBrowser.Navigate("http://www.google.com/search?q=" & System.Uri.EscapeDataString(System.Windows.Forms.Clipboard.GetText))
    End Sub

    Private Sub SearchBingForSelectedTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchBingForSelectedTextToolStripMenuItem.Click
        FireWebBrowser.Document.ExecCommand("Copy", False, "Value")
        FireWebBrowser.Navigate("http://www.bing.com/search?q=" & System.Uri.EscapeDataString(System.Windows.Forms.Clipboard.GetText))
    End Sub

    Private Sub GoToSelectedTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToSelectedTextToolStripMenuItem.Click
        FireWebBrowser.Document.ExecCommand("Copy", False, "Value")
        ' The selected text is opened as an address exactly as copied, without escaping.
        FireWebBrowser.Navigate(System.Windows.Forms.Clipboard.GetText)
    End Sub

    Private Sub TranslateSelectedTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranslateSelectedTextToolStripMenuItem.Click
        FireWebBrowser.Focus()
        ' This command copies with keystrokes rather than ExecCommand; SendWait lets the copy
        ' finish before the clipboard is read.
        SendKeys.SendWait("^c")
        FireWebBrowser.Navigate("http://translate.google.com/?hl=en&tab=wT#auto|en|" & System.Uri.EscapeDataString(System.Windows.Forms.Clipboard.GetText))
    End Sub

    Private Sub OpenInNewTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenInNewTabToolStripMenuItem.Click
        ' The link comes from the document's focused element, not from Ele, so it reads that
        ' element's href.
        Dim link As HtmlElement = FireWebBrowser.Document.ActiveElement
        Dim LinkHref As String = link.GetAttribute("href")
        Dim browser As New frmBrowser()
        ' The tab is added first so its browser exists before navigating.
        Form1.TabControl1.TabPages.Add(browser)
        ' An href starting with "/" is resolved against the page's address, scheme and port
        ' included. The domain is also kept in My.Settings.Dom.
        If LinkHref.StartsWith("/") Then
            My.Settings.Dom = FireWebBrowser.Document.Domain
            Form1.Addtab.Location = New Point((Form1.Addtab.Location.X + 200), (Form1.Addtab.Location.Y + 0))
            browser.FireWebBrowser.Navigate(New System.Uri(FireWebBrowser.Url, LinkHref).ToString)
        Else
            Form1.Addtab.Location = New Point((Form1.Addtab.Location.X + 200), (Form1.Addtab.Location.Y + 0))
            browser.FireWebBrowser.Navigate(LinkHref)
        End If
    End Sub

    ''' <summary>
    ''' Saves the ImagePage picture; the file name starts as the page title.
    ''' </summary>
    Private Sub SavePageAsImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePageAsImageToolStripMenuItem.Click
        Dim save As New System.Windows.Forms.SaveFileDialog
        save.Filter = "PNG File|*.png|GIF File|*.gif|JPG File|*.jpg"
        save.FileName = FireWebBrowser.DocumentTitle
        If save.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Only a path is passed, so the encoding comes from the image, not from the chosen
            ' filter.
            ImagePage.Image.Save(save.FileName)
        End If
    End Sub

    Private Sub OpenImageInNewTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenImageInNewTabToolStripMenuItem.Click
        Dim browser As New frmBrowser()
        Form1.TabControl1.TabPages.Add(browser)
        Form1.Addtab.Location = New Point((Form1.Addtab.Location.X + 200), (Form1.Addtab.Location.Y + 0))
        ' The src attribute of the element last found under the pointer is opened in a new tab.
        browser.FireWebBrowser.Navigate(Ele.GetAttribute("src"))
    End Sub

    Private Sub CopyImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyImageToolStripMenuItem.Click
        Dim imageBox As New PictureBox
        ' Whatever LoadWebImageToPictureBox leaves in the box's Image is put on the clipboard
        ' before the box is disposed.
        LoadWebImageToPictureBox(imageBox, Ele.GetAttribute("src"))
        System.Windows.Forms.Clipboard.SetImage(imageBox.Image)
        imageBox.Dispose()
    End Sub

    Private Sub CopyImageLocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyImageLocationToolStripMenuItem.Click
        ' The src value is copied as the attribute returns it.
        System.Windows.Forms.Clipboard.SetText(Ele.GetAttribute("src"))
    End Sub

    Private Sub SaveImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveImageToolStripMenuItem.Click
        Dim imageBox As New PictureBox
        Dim ImageFilepath As String
        Dim saveDialog As New SaveFileDialog
        Dim srcParts() As String
        Try

            ImageFilepath = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
            saveDialog.InitialDirectory = ImageFilepath

            srcParts = Split(Ele.GetAttribute("src"), "/")

            saveDialog.Title = "Save web image"
            saveDialog.FileName = srcParts(UBound(srcParts))


            If saveDialog.ShowDialog = DialogResult.OK Then
                ' FileName is checked after OK; leaving here still runs the Finally block, so both
                ' objects are disposed.
                If saveDialog.FileName = String.Empty Then
                    Exit Sub
                End If
                ' The image is loaded only after a name is chosen, so a cancelled dialog downloads
                ' nothing.
                LoadWebImageToPictureBox(imageBox, Ele.GetAttribute("src"))
                ' The image is encoded as PNG or JPEG when the chosen name says so, else as GIF.
                Dim format As System.Drawing.Imaging.ImageFormat = System.Drawing.Imaging.ImageFormat.Gif
                ' Matching is case-insensitive, so "photo.JPEG" encodes as JPEG and "pic.bmp"
                ' falls back to GIF.
                If saveDialog.FileName.ToLower.EndsWith(".png") Then format = System.Drawing.Imaging.ImageFormat.Png
                If saveDialog.FileName.ToLower.EndsWith(".jpg") Or saveDialog.FileName.ToLower.EndsWith(".jpeg") Then format = System.Drawing.Imaging.ImageFormat.Jpeg
                imageBox.Image.Save(saveDialog.FileName, format)
            End If
        Catch ex As Exception
            ' Any failure in the dialog, download or save ends here with the same message.
            MsgBox("Unable to Save Image")
        Finally
            imageBox.Dispose()
            saveDialog.Dispose()
        End Try
    End Sub

    Private Sub CopyLinkLocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyLinkLocationToolStripMenuItem.Click
        ' Uses the same focused-element lookup and root-relative resolution as opening a link in a
        ' new tab.
        Dim link As HtmlElement = FireWebBrowser.Document.ActiveElement
        Dim LinkHref As String = link.GetAttribute("href")

        If LinkHref.StartsWith("/") Then
            My.Settings.Dom = FireWebBrowser.Document.Domain
            System.Windows.Forms.Clipboard.SetText(New System.Uri(FireWebBrowser.Url, LinkHref).ToString)
        Else
            System.Windows.Forms.Clipboard.SetText(LinkHref)
        End If
    End Sub

    Private Sub PropertiesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem1.Click
        Dim link As HtmlElement = FireWebBrowser.Document.ActiveElement
        Dim LinkHref As String = link.GetAttribute("href")
        ' An empty or relative href, such as "/page", is resolved against the page's address.
        Dim lnkUri As New System.Uri(FireWebBrowser.Url, LinkHref)
        Properties.Show()
        ' Both labels show the resolved link address.
        Properties.Label5.Text = lnkUri.ToString
        Properties.Label6.Text = lnkUri.ToString
    End Sub

    Private Sub GoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToolStripMenuItem.Click
        FireWebBrowser.Navigate(Addressbar.Text)
    End Sub

    Private Sub GoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToolStripMenuItem1.Click
        FireWebBrowser.Navigate(SearchBar.Text)
    End Sub

    Private Sub PropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem.Click
        Properties.Show()
        ' Unlike the link version, this fills four labels from the current page: address, title,
        ' encryption level and document type.
        Properties.Label5.Text = FireWebBrowser.Url.ToString
        Properties.Label6.Text = FireWebBrowser.DocumentTitle
        Properties.Label7.Text = FireWebBrowser.EncryptionLevel.ToString
        Properties.Label8.Text = FireWebBrowser.DocumentType
    End Sub

    Private Sub AddToBookmarksToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToBookmarksToolStripMenuItem1.Click
        ' Routes through Button9 so the menu and the button share one confirm-and-add path.
        Button9.PerformClick()
    End Sub

    ''' <summary>
    ''' The address and the title are appended together, so BmURL and BmTitle stay index-aligned; an
    ''' address already saved is added again.
    ''' </summary>
    Private Sub AddToBookmarksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToBookmarksToolStripMenuItem.Click, Button9.Click
        If MessageBox.Show("Are you sure want to add " & FireWebBrowser.Url.ToString & " to Bookmarks.", String.Empty, MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
            My.Settings.BmURL.Add(FireWebBrowser.Url.ToString)
            My.Settings.BmTitle.Add(FireWebBrowser.DocumentTitle)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes the source panel without writing, so edits in RichTextBox1 are not applied.
        Panel2.Visible = False
        Panel2.SendToBack()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The editor holds the whole DocumentText, which replaces the document.
        FireWebBrowser.Document.Write(RichTextBox1.Text)
        Panel2.Visible = False
        Panel2.SendToBack()
    End Sub

    Private Sub ToolStripStatusLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel2.Click, InspectElementToolStripMenuItem.Click, InspectElementToolStripMenuItem1.Click, InspectElementToolStripMenuItem2.Click
        ' Each opening reloads RichTextBox1 from DocumentText, so edits not applied are lost once
        ' the panel closes.
        If Panel2.Visible = False Then
            Panel2.Visible = True
            Panel2.BringToFront()
            RichTextBox1.Text = FireWebBrowser.DocumentText
        Else
            Panel2.Visible = False
            Panel2.SendToBack()
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' x and y are the press point inside the panel. Moving keeps that offset under the cursor.
        ' For example, a press at (10,5) with the cursor at (300,200) in the form gives Left 290
        ' and Top 195.
        x = e.X
        y = e.Y
    End Sub

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' PointToClient turns the screen cursor position into the parent's coordinates before
            ' the press offset is subtracted.
            Panel2.Left = Panel2.Parent.PointToClient(System.Windows.Forms.Control.MousePosition).X - x
            Panel2.Top = Panel2.Parent.PointToClient(System.Windows.Forms.Control.MousePosition).Y - y
        End If
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        ' Dragging stops on release; until then MouseMove keeps moving the panel.
        drag = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        RichTextBox1.Focus()
        ' Find searches from the start each time and selects the first match, so repeated clicks
        ' stay on that match; the focus makes the selection visible.
        RichTextBox1.Find(TextBox1.Text)
    End Sub

    Private Sub OpenInNewWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenInNewWindowToolStripMenuItem.Click
        Dim link As HtmlElement = FireWebBrowser.Document.ActiveElement
        Dim LinkHref As String = link.GetAttribute("href")
        Dim WindowForm As New Form1()
        ' The new window is shown first, then the first control of its selected tab form is cast
        ' to WebBrowser and navigated.
        WindowForm.Show()
        If LinkHref.StartsWith("/") Then
            My.Settings.Dom = FireWebBrowser.Document.Domain
            ' Here the domain is joined to the href as text, so "example.com" and "/c" give
            ' "example.com/c" with no scheme or port, unlike the new-tab path.
            CType(WindowForm.TabControl1.SelectedForm.controls(0), WebBrowser).Navigate(My.Settings.Dom & LinkHref)
        Else
            CType(WindowForm.TabControl1.SelectedForm.controls(0), WebBrowser).Navigate(LinkHref)
        End If
    End Sub

    Private Sub OpenImageInNewWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenImageInNewWindowToolStripMenuItem.Click
        Dim WindowForm As New Form1()
        WindowForm.Show()
        ' Opens the src of the element last under the pointer in the new window's first tab.
        CType(WindowForm.TabControl1.SelectedForm.controls(0), WebBrowser).Navigate(Ele.GetAttribute("src"))
    End Sub

    Private Sub frmBrowser_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        ' Keeps Form1's caption in step with this tab's caption, including the "Connecting..."
        ' state.
        Form1.Text = Me.Text
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Undoes Button7: hides the extra navigation pictures, shows Reload and btnStop, and
        ' restores the default colours.
        Form1.Addtab.Image = My.Resources.add_tab
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox3.SendToBack()
        PictureBox4.SendToBack()
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        Reload.Visible = True
        btnStop.Visible = True
        PictureBox5.SendToBack()
        PictureBox6.SendToBack()

        ' Color.Empty clears the set colour, so the menus go back to their inherited look.
        Form1.EditToolStripMenuItem1.BackColor = Color.Empty
        Form1.MenuStrip1.BackColor = Color.Empty
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Swaps in the orange theme: the navigation pictures come forward over Reload and btnStop,
        ' which are hidden.
        Form1.Addtab.Image = My.Resources.plus_orange
        PictureBox3.Visible = True
        PictureBox4.Visible = True
        PictureBox3.BringToFront()
        PictureBox4.BringToFront()
        PictureBox5.Visible = True
        PictureBox6.Visible = True
        Reload.Visible = False
        btnStop.Visible = False
        PictureBox5.BringToFront()
        PictureBox6.BringToFront()

        Form1.MenuStrip1.BackColor = Color.Orange
        Form1.EditToolStripMenuItem1.BackColor = Color.Orange
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' PictureBox3 and PictureBox4 act as back and forward buttons while the orange theme shows
        ' them.
        FireWebBrowser.GoBack()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        FireWebBrowser.GoForward()
    End Sub

    Private Sub ToolStripStatusLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel3.Click
        Panel3.Visible = True
        Panel3.BringToFront()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Panel3.Visible = False
        Panel3.SendToBack()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim detect_rss As New frmDetectRSS
        ' Passing Me makes this form the owner, and ShowDialog blocks until the RSS window closes.
        detect_rss.ShowDialog(Me)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Clicking again hides Panel4, so the button toggles it.
        If Panel4.Visible = False Then
            Panel4.Visible = True
            Panel4.BringToFront()
        Else
            Panel4.Visible = False
            Panel4.SendToBack()
        End If
    End Sub

    Private Sub OpenWithLightningModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenWithLightningModeToolStripMenuItem.Click
        Dim link As HtmlElement = FireWebBrowser.Document.ActiveElement
        Dim LinkHref As String = link.GetAttribute("href")
        ' The link opens in a new tab of another browser form, through its GeckoWebBrowser1
        ' control.
        Dim browser As New frmLightningBrowser()
        Form1.TabControl1.TabPages.Add(browser)
        If LinkHref.StartsWith("/") Then
            My.Settings.Dom = FireWebBrowser.Document.Domain
            Form1.Addtab.Location = New Point((Form1.Addtab.Location.X + 200), (Form1.Addtab.Location.Y + 0))
            ' As in the new-window path, a root-relative href is joined to the bare domain as
            ' text.
            browser.GeckoWebBrowser1.Navigate(My.Settings.Dom & LinkHref)
        Else
            Form1.Addtab.Location = New Point((Form1.Addtab.Location.X + 200), (Form1.Addtab.Location.Y + 0))
            browser.GeckoWebBrowser1.Navigate(LinkHref)
        End If
    End Sub

    Private Sub ContextMenuStrip2_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' The five image items show only when the element last under the pointer is an IMG, so one
        ' link menu serves linked images too.
        If Ele.TagName = "IMG" Then
            ToolStripMenuItem6.Visible = True
            ToolStripMenuItem21.Visible = True
            ToolStripMenuItem22.Visible = True
            ToolStripMenuItem23.Visible = True
            ToolStripMenuItem24.Visible = True
        Else
            ToolStripMenuItem6.Visible = False
            ToolStripMenuItem21.Visible = False
            ToolStripMenuItem22.Visible = False
            ToolStripMenuItem23.Visible = False
            ToolStripMenuItem24.Visible = False
        End If
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ' The five items below forward to the image menu's own items, so both menus run the same
        ' code.
        OpenImageInNewTabToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        OpenImageInNewWindowToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        CopyImageLocationToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        CopyImageToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        SaveImageToolStripMenuItem.PerformClick()
    End Sub

    Private Sub CopyLinkedTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyLinkedTextToolStripMenuItem.Click
        ' Copies the visible text of the focused element rather than its address.
        System.Windows.Forms.Clipboard.SetText(FireWebBrowser.Document.ActiveElement.InnerText)
    End Sub

    Private Sub TranslateToEnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranslateToEnglishToolStripMenuItem.Click
        Dim browser As New frmBrowser()
        Form1.TabControl1.TabPages.Add(browser)
        Form1.Addtab.Location = New Point((Form1.Addtab.Location.X + 200), (Form1.Addtab.Location.Y + 0))
        ' The current page address is escaped so it travels whole as the single u parameter.
        browser.FireWebBrowser.Navigate("http://translate.google.com/translate?sl=auto&tl=en&u=" & System.Uri.EscapeDataString(FireWebBrowser.Url.ToString))
    End Sub

    Private Sub Bar_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Addressbar.DragEnter, SearchBar.DragEnter
        ' Drops are accepted only when text is offered; anything else shows the no-drop cursor.
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub Bar_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Addressbar.DragDrop, SearchBar.DragDrop
        ' Setting the text raises TextChanged, so with the fast settings on a drop navigates or
        ' searches at once.
        CType(sender, ComboBox).Text = e.Data.GetData(DataFormats.Text)
    End Sub

    Private Sub Addressbar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Addressbar.TextChanged
        ' With FasterNavigating on, every text change navigates, including each typed character
        ' and each paste.
        If My.Settings.FasterNavigating = True Then
            FireWebBrowser.Navigate(Addressbar.Text)
        End If
    End Sub

    Private Sub SearchBar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchBar.TextChanged
        If My.Settings.FasterSearch = True Then
            ' The escaped text is appended to the saved search prefix, for example "vb net" adds
            ' "vb%20net".
            FireWebBrowser.Navigate(My.Settings.searchengine & System.Uri.EscapeDataString(SearchBar.Text))
        End If
    End Sub

    Private Sub SearchBar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchBar.SelectedIndexChanged
        ' Choosing an entry from the list always searches, whatever FasterSearch says.
        FireWebBrowser.Navigate(My.Settings.searchengine & System.Uri.EscapeDataString(SearchBar.Text))
    End Sub
End Class
