Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

''' <summary>A Lightning tab's bars, link menu, buttons, notices and drops do what their handlers say.</summary>
Public Class LightningTests

    ''' <summary>File > New Tab > Lightning Mode, then the address typed in its bar and Enter.</summary>
    Friend Shared Function OpenLightning(address As String) As frmLightningBrowser
        ' Clicking the menu item is expected to open and select the new Lightning tab, so
        ' Program.Selected() read right after it is taken as that tab. The address is then put in
        ' the bar and sent with Enter, just as a typed address would be.
        Program.Window().LightningModeToolStripMenuItem.PerformClick()
        Dim tab As frmLightningBrowser = Program.Selected()
        tab.Addressbar.Text = address
        Raise(tab.Addressbar, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Return tab
    End Function

    ''' <summary>Raises a control's event the way Windows does, through its protected On... method.</summary>
    Friend Shared Sub Raise(control As Control, method As String, args As EventArgs)
        ' The method is looked up on Control with the exact runtime type of args, so a
        ' KeyEventArgs finds OnKeyDown and a DragEventArgs finds OnDragDrop. Invoke still
        ' dispatches virtually, so an override in the concrete control or form runs, as it would
        ' for a real Windows message.
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(control, {args})
    End Sub

    ''' <summary>
    ''' Builds drag data holding one value under one format, with no key state and the point at 0,0.
    ''' Copy is both allowed and already chosen, so a handler that only checks the effect or reads
    ''' the data sees an accepted copy drop.
    ''' </summary>
    Private Shared Function Dropped(format As String, data As Object) As DragEventArgs
        Return New DragEventArgs(New DataObject(format, data), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
    End Function

    ''' <summary>
    ''' Set by Answer. It stays Nothing until a modal window has been found, then holds that
    ''' window's title, so a test reads it after the call that should have shown a dialog to learn
    ''' whether one appeared and which.
    ''' </summary>
    Private Shared Caption As String

    ''' <summary>As Ui.Answer, and keeps the caption of the window it answered.</summary>
    Private Shared Sub Answer(result As DialogResult)
        ' Cleared first so a caption left by an earlier Answer cannot satisfy the next assertion.
        Caption = Nothing
        ' A Windows Forms timer ticks on the UI thread, and a modal dialog runs its own message
        ' loop. The tick therefore fires while the test is blocked inside the call that showed the
        ' dialog.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim modal = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   ' With no modal window yet, the timer keeps ticking every 50 ms
                                   ' until one appears.
                                   If modal Is Nothing Then Exit Sub
                                   ' The timer is stopped before answering, so it answers only one
                                   ' dialog. Setting DialogResult on a modal form closes it and
                                   ' hands result back to the code that showed it.
                                   timer.Stop()
                                   Caption = modal.Text
                                   modal.DialogResult = result
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>A loopback server that gives every request the same raw HTTP answer (a redirect, or a page when used as a proxy).</summary>
    Private Class RawServer
        Implements IDisposable
        ''' <summary>
        ''' Port 0 lets the operating system pick a free port.
        ''' </summary>
        Private ReadOnly Listener As New TcpListener(IPAddress.Loopback, 0)
        Public ReadOnly Address As String

        Public Sub New(head As String, Optional body As String = "")
            Listener.Start()
            Address = "http://127.0.0.1:" & CType(Listener.LocalEndpoint, IPEndPoint).Port & "/"
            ' The whole response is built once: the status and any extra headers from head, then
            ' Content-Length as the UTF-8 byte count of body (0 for the default empty body),
            ' Connection: close, the blank line and the body. The declared length and the closed
            ' connection both tell the client where the answer ends.
            Dim answer As Byte() = Text.Encoding.UTF8.GetBytes(head & vbCrLf & "Content-Length: " & Text.Encoding.UTF8.GetByteCount(body) & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & body)
            Dim serve As New Thread(Sub()
                                        Try
                                            ' Serves one connection at a time with no end
                                            ' condition. Dispose stops the listener, which makes
                                            ' the blocked AcceptTcpClient throw, and the empty
                                            ' Catch then ends the thread quietly.
                                            Do
                                                Using client = Listener.AcceptTcpClient(), stream = client.GetStream(), reader As New StreamReader(stream)
                                                    ' Reads and discards the request line and headers up
                                                    ' to the blank line. In Visual Basic a Nothing
                                                    ' string compares equal to "", so a client that
                                                    ' closes early also ends the loop; any request body
                                                    ' is left unread.
                                                    Do Until reader.ReadLine() = ""
                                                    Loop
                                                    stream.Write(answer, 0, answer.Length)
                                                End Using
                                            Loop
                                        Catch ex As Exception
                                        End Try
                                    End Sub) With {.IsBackground = True}
            ' As a background thread, it does not keep the test process alive.
            serve.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Listener.Stop()
        End Sub
    End Class

    ''' <summary>
    ''' A file dropped on a toolbar button goes, as Mono's X11 drag and drop sends it, to the nearest
    ''' control under the pointer that allows drops: the main window, which opens it in a new tab.
    ''' </summary>
    <Fact>
    Public Sub FileDroppedOnTheToolbarOpensInANewTab()
        Dim file As String = Path.Combine(Path.GetTempPath(), "j24toolbar.html")
        IO.File.WriteAllText(file, "<html><head><title>Toolbar Drop</title></head><body>file</body></html>")
        Ui.Run(Sub()
                   Program.Window().LightningModeToolStripMenuItem.PerformClick()
                   Dim tab As frmLightningBrowser = Program.Selected()
                   Dim target As Control = tab.Button3
                   ' Walks up from the button through its parents to the first control with
                   ' AllowDrop set.
                   Do Until target.AllowDrop
                       target = target.Parent
                   Loop
                   Dim drop = Dropped(DataFormats.FileDrop, {file})
                   Try
                       ' DragEnter is raised before DragDrop with the same args, as in a real
                       ' drag, so a handler that settles the effect on enter runs too.
                       Raise(target, "OnDragEnter", drop)
                       Raise(target, "OnDragDrop", drop)
                       Assert.Equal("Toolbar Drop", Program.Selected().Text)
                   Finally
                       ' A successful drop selects the new tab. The selected tab is closed only
                       ' when it differs from the original, which is then closed on its own.
                       If Program.Selected() IsNot tab Then Program.Selected().Close()
                       tab.Close()
                       IO.File.Delete(file)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub BarsNavigateOnEnterAndTakeWhatIsDropped()
        Dim file As String = Path.Combine(Path.GetTempPath(), "j8drop.html")
        IO.File.WriteAllText(file, "<html><head><title>Dropped File</title></head><body>file</body></html>")
        Using pages As New Pages
            pages("j8bar.html") = "<html><head><title>Bar Page</title></head><body>bar</body></html>"
            Ui.Run(Sub()
                       ' The search engine setting is saved here and restored in Finally, because
                       ' the test points it at the local pages.
                       Dim engine As String = Program.Settings.searchengine
                       Dim tab = OpenLightning(pages.Root & "j8bar.html")
                       Try
                           Assert.Equal("Bar Page", tab.Text)
                           ' The engine string is a prefix that the search words are appended to,
                           ' so the search lands on the local server as j8find and can be checked
                           ' with WasAsked.
                           Program.Settings.searchengine = pages.Root & "j8find?q="
                           ' Text dropped on the search bar must become its contents, even without
                           ' a DragEnter first.
                           Raise(tab.SearchBar, "OnDragDrop", Dropped(DataFormats.Text, "dropped words"))
                           Assert.Equal("dropped words", tab.SearchBar.Text)
                           Raise(tab.SearchBar, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                           Assert.True(pages.WasAsked("j8find"))
                           ' A search from a Lightning tab records its words in SearchHistory.
                           ' Finally removes them, so later runs start from the same history.
                           Assert.Contains("dropped words", Program.Settings.SearchHistory.Cast(Of String))
                           ' A file dropped on the browser itself loads in the same tab, so the
                           ' tab's title becomes the file's title.
                           Raise(tab.GeckoWebBrowser1, "OnDragDrop", Dropped(DataFormats.FileDrop, {file}))
                           Assert.Equal("Dropped File", tab.Text)
                       Finally
                           Program.Settings.searchengine = engine
                           Program.Settings.SearchHistory.Remove("dropped words")
                           tab.Close()
                           IO.File.Delete(file)
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LinkMenuOpensCopiesAndSavesTheLinkUnderTheMouse()
        Using pages As New Pages
            pages("j8link.html") = "<html><head><title>Link Page</title></head><body><a href=""" & pages.Root & "j8target.html"">Target</a></body></html>"
            pages("j8target.html") = "<html><head><title>Target Page</title></head><body>target</body></html>"
            Ui.Run(Sub()
                       Dim tab = OpenLightning(pages.Root & "j8link.html")
                       Try
                           ' The link is the page's first line; a right click there makes it the active element.
                           Raise(tab.GeckoWebBrowser1, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 12, 12, 0))
                           ' Copy Link Location must give the absolute href of the link picked by
                           ' the right click.
                           tab.CopyLinkLocationToolStripMenuItem.PerformClick()
                           Assert.Equal(pages.Root & "j8target.html", Clipboard.GetText())
                           tab.SaveLinkToolStripMenuItem.PerformClick()
                           ' Save Link is expected to open an AddDownload form. Last() takes the
                           ' most recently opened one, whose address box must hold the link.
                           Dim download As AddDownload = Application.OpenForms.OfType(Of AddDownload)().Last()
                           Assert.Equal(pages.Root & "j8target.html", download.ComboBox1.Text)
                           download.Close()
                           ' Open in New Tab selects a new tab, which must differ from the
                           ' Lightning tab and carry the target page's title.
                           tab.OpenInNewTabToolStripMenuItem.PerformClick()
                           Dim opened As Form = Program.Selected()
                           Assert.NotSame(tab, opened)
                           Assert.Equal("Target Page", opened.Text)
                           opened.Close()
                       Finally
                           tab.Close()
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SiteReportAndTranslateOpenTheirServicesForThisPageInNewTabs()
        Using pages As New Pages
            pages("j8site.html") = "<html><head><title>Site Page</title></head><body>site</body></html>"
            Ui.Run(Sub()
                       Dim tab = OpenLightning(pages.Root & "j8site.html")
                       ' The services are on the internet: the Blocklist stops them, and shows that their exact address was asked.
                       Dim report As String = "http://www.avgthreatlabs.com/sitereports/domain/127.0.0.1"
                       ' Round-tripping through Uri puts the string in Uri's normalised form, and
                       ' the page address is escaped as the single u query value.
                       Dim translate As String = New Uri("http://translate.google.com/translate?sl=auto&tl=en&js=n&prev=_t&hl=en&ie=UTF-8&eotf=1&u=" & Uri.EscapeDataString(pages.Root & "j8site.html")).ToString()
                       Program.Settings.Blocklist.AddRange({report, translate})
                       Try
                           ' Each button is tried in turn. A dialog it may show is answered with
                           ' OK beforehand, and the page it opens in a new tab must be the block
                           ' page.
                           For Each button In {tab.Button18, tab.Button20}
                               Ui.Answer(DialogResult.OK)
                               button.PerformClick()
                               Dim opened As Form = Program.Selected()
                               Assert.NotSame(tab, opened)
                               Assert.Equal("Blocked Site", opened.Text)
                               opened.Close()
                           Next
                       Finally
                           ' Both entries are removed by value in Finally, so the Blocklist ends
                           ' as it began even when an assertion fails.
                           Program.Settings.Blocklist.Remove(report)
                           Program.Settings.Blocklist.Remove(translate)
                           tab.Close()
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AutoFillPanelSavesTheLoginAndFillsItIntoTheSitesForm()
        ' The sign-in page comes from a loopback proxy, under the site's own name.
        Using proxy As New RawServer("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/html", "<html><body><form><input id=Email name=Email><input id=Passwd name=Passwd type=password></form></body></html>")
            Ui.Run(Sub()
                       ' The four auto-fill settings are copied before the test changes them and
                       ' written back in Finally.
                       Dim before = {Program.Settings.EnableSiteFill, Program.Settings.UsernameFill, Program.Settings.PasswordFill, Program.Settings.AutoFillSite}
                       Dim direct As IWebProxy = WebRequest.DefaultWebProxy
                       ' Requests made through WebRequest now go to the RawServer, which answers
                       ' any address with the sign-in form. The previous proxy is restored in
                       ' Finally.
                       WebRequest.DefaultWebProxy = New WebProxy(proxy.Address)
                       Dim tab = OpenLightning("http://accounts.google.com/")
                       Try
                           ' Button16 must show Panel4, where the site name, username and password
                           ' are entered.
                           tab.Button16.PerformClick()
                           Assert.True(tab.Panel4.Visible)
                           tab.ComboBox1.Text = "Google Accounts"
                           tab.Username.Text = "someone"
                           tab.Password.Text = "secret"
                           tab.CheckBox1.Checked = True
                           ' Saving with the check box ticked must store the login, yet the
                           ' password setting must not hold the password as typed.
                           tab.Button3.PerformClick()
                           Assert.DoesNotContain("secret", Program.Settings.PasswordFill)
                           ' Button17 must write the saved values into the page's Email and Passwd
                           ' inputs, which are read back from their value attributes.
                           tab.Button17.PerformClick()
                           Dim document = CType(tab.GeckoWebBrowser1.Document, Gecko.GeckoDomDocument)
                           Assert.Equal("someone", document.GetElementById("Email").GetAttribute("value"))
                           Assert.Equal("secret", document.GetElementById("Passwd").GetAttribute("value"))
                           ' Button15 must hide the panel again.
                           tab.Button15.PerformClick()
                           Assert.False(tab.Panel4.Visible)
                       Finally
                           WebRequest.DefaultWebProxy = direct
                           Program.Settings.EnableSiteFill = before(0)
                           Program.Settings.UsernameFill = before(1)
                           Program.Settings.PasswordFill = before(2)
                           Program.Settings.AutoFillSite = before(3)
                           tab.Close()
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub RedirectNoticeScriptErrorsAndPopupBlockerSpeakUpWhenSwitchedOn()
        ' The RawServer answers every request with a 302 pointing at a local page, so following
        ' the redirect would show up as a request for j8after.html.
        Using pages As New Pages, redirect As New RawServer("HTTP/1.1 302 Found" & vbCrLf & "Location: " & pages.Root & "j8after.html")
            pages("j8popup.html") = "<html><head><title>Popup Page</title></head><body><a href=""" & pages.Root & "j8after.html"" target=""_blank"">Popup</a></body></html>"
            Ui.Run(Sub()
                       Dim before = {Program.Settings.UseRedirect, Program.Settings.ShowJSError, Program.Settings.PopupBlocker}
                       ' These switches start from a known state. The test then expects both
                       ' notices after clicking their menu items, so each click switches one on,
                       ' while the popup blocker is on from the start.
                       Program.Settings.UseRedirect = False
                       Program.Settings.ShowJSError = False
                       Program.Settings.PopupBlocker = True
                       Dim tab = OpenLightning(pages.Root & "j8popup.html")
                       Try
                           tab.RedirectNoticeSecurityToolStripMenuItem.PerformClick()
                           tab.ShowJavascriptErrorsToolStripMenuItem.PerformClick()
                           ' Answering No to the Redirect Notice must cancel the redirect: the
                           ' target page is never requested and the browser stays on the popup
                           ' page.
                           Answer(DialogResult.No)
                           tab.GeckoWebBrowser1.Navigate(redirect.Address)
                           Assert.Equal("Redirect Notice", Caption)
                           Assert.False(pages.WasAsked("j8after.html"))
                           Assert.Equal(pages.Root & "j8popup.html", tab.GeckoWebBrowser1.Url.ToString())
                           Answer(DialogResult.OK)
                           ' Calling a function the page does not define raises a script error.
                           ' With errors switched on, this shows a dialog titled Javascript Error,
                           ' which is answered with OK.
                           tab.Addressbar.Text = "javascript:missing()"
                           Raise(tab.Addressbar, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                           Assert.Equal("Javascript Error", Caption)
                           ' The open-form count is taken so the popup click can be shown to open
                           ' no new window.
                           Dim windows As Integer = Application.OpenForms.Count
                           Answer(DialogResult.OK)
                           ' A left click at 12,12 falls on the page's only link, which has target
                           ' _blank. The blocker must show a dialog (Caption set) instead of
                           ' opening a window, and the target page must never be requested.
                           Raise(tab.GeckoWebBrowser1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 12, 12, 0))
                           Raise(tab.GeckoWebBrowser1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 12, 12, 0))
                           Assert.NotNull(Caption)
                           Assert.Equal(windows, Application.OpenForms.Count)
                           Assert.False(pages.WasAsked("j8after.html"))
                       Finally
                           Program.Settings.UseRedirect = before(0)
                           Program.Settings.ShowJSError = before(1)
                           Program.Settings.PopupBlocker = before(2)
                           tab.Close()
                       End Try
                   End Sub)
        End Using
    End Sub
End Class
