Imports System.Net
Imports System.Reflection
Imports System.Text

''' <summary>What the user does in a normal tab (frmBrowser).</summary>
Public Class NormalTabTests
    ''' <summary>
    ''' The folder under the program's own directory where visited pages are kept. The address-bar
    ''' test reads back one file per page, named by its title with a .fwh extension and holding its
    ''' address.
    ''' </summary>
    Private Shared ReadOnly History As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "User Data", "History")

    ''' <summary>Opens a normal tab with the + button, as the user does, and gives it.</summary>
    Private Shared Function NewTab() As frmBrowser
        ' Program.Click on Addtab stands for the user pressing +. The selected tab is then cast to
        ' frmBrowser, so a selected tab of any other type throws InvalidCastException.
        Program.Click(Program.Window().Addtab)
        Return CType(Program.Selected(), frmBrowser)
    End Function

    ''' <summary>Raises one of a control's own events (OnKeyDown, OnDragDrop, ...) as Windows Forms does.</summary>
    Private Shared Sub Raise(target As Control, name As String, args As EventArgs)
        ' Unlike the Lightning tests' helper, this finds the method by name alone on the target's
        ' runtime type, public or not. Methods declared only on the concrete form are therefore
        ' found, and the name must pick out a single method.
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, {args})
    End Sub

    Private Shared Sub Press(target As Control, key As Keys)
        ' Only the KeyDown path is raised; no KeyPress or KeyUp follows.
        Raise(target, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    ''' <summary>
    ''' The bar's text is set first, so the key handler sees the full address or words, and only
    ''' then is the key sent. The key may carry modifiers, such as Keys.Enter Or Keys.Control.
    ''' </summary>
    Private Shared Sub Type(bar As ComboBox, text As String, key As Keys)
        bar.Text = text
        Press(bar, key)
    End Sub

    ''' <summary>
    ''' Moves the pointer down the page's left edge through the engine's own mouse path (the
    ''' control's OnMouseMove, as the pointer over its window raises it) until it is where the
    ''' condition holds, and gives that point.
    ''' </summary>
    Private Shared Function Aim(tab As frmBrowser, over As Func(Of Point, Boolean)) As Point
        ' Scans down the column x = 12 from the top in 2-pixel steps, up to and including the
        ' height, so a 300-pixel page is tried at 151 points. Each move is raised before the
        ' condition is checked, so the engine's hover state (status text, element under the
        ' pointer) already matches p.
        For y As Integer = 0 To tab.FireWebBrowser.Height Step 2
            Dim p As New Point(12, y)
            Raise(tab.FireWebBrowser, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, p.X, p.Y, 0))
            If over(p) Then Return p
        Next
        ' Reached only when no point in the scanned column satisfied the condition.
        Throw New InvalidOperationException("nothing on the page to point at")
    End Function

    ''' <summary>Presses a mouse button at the point, through the engine's own mouse path.</summary>
    Private Shared Sub Down(tab As frmBrowser, button As MouseButtons, p As Point)
        ' The click count is 1, and the point is the one Aim found, so the engine is pressed on
        ' the same element the condition saw.
        Raise(tab.FireWebBrowser, "OnMouseDown", New MouseEventArgs(button, 1, p.X, p.Y, 0))
    End Sub

    <Fact>
    Public Sub AddressBarOpensThePageByEnterGoAndCtrlEnter()
        Ui.Run(Sub()
                   Using pages As New Pages, away As New Internet
                       pages("j3.html") = "<html><head><title>J3 Page</title></head><body>three</body></html>"
                       pages("j3b.html") = "<html><head><title>J3 Other</title></head><body>other</body></html>"
                       Dim tab As frmBrowser = NewTab()
                       Try
                           Type(tab.Addressbar, pages.Root & "j3.html", Keys.Enter)
                           Assert.Equal("J3 Page", tab.Text)
                           ' The main window's title must start with the page title followed by "
                           ' - ".
                           Assert.StartsWith("J3 Page - ", Program.Window().Text)
                           Assert.Equal(pages.Root & "j3.html", tab.Addressbar.Text)
                           ' Visiting the page must write a history file named by the page title
                           ' and holding exactly its address.
                           Assert.Equal(pages.Root & "j3.html", File.ReadAllText(Path.Combine(History, "J3 Page.fwh")))
                           ' A second tab is opened only to check whether its address bar's
                           ' autocomplete list already offers the visited address; the list is
                           ' read after Close.
                           Dim later As frmBrowser = NewTab()
                           later.Close()
                           Assert.Contains(pages.Root & "j3.html", later.Addressbar.AutoCompleteCustomSource.Cast(Of String))
                           tab.Addressbar.Text = pages.Root & "j3b.html"
                           tab.GoToolStripMenuItem.PerformClick()
                           Assert.Equal("J3 Other", tab.Text)
                           Type(tab.Addressbar, "jthree", Keys.Enter Or Keys.Control)
                           Assert.Equal("http://www.jthree.com/", tab.Addressbar.Text)
                           Assert.Contains("http://www.jthree.com/", away.Asked)
                       Finally
                           tab.Close()
                       End Try
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchBarSearchesAndRemembersOutsidePrivateTabs()
        Ui.Run(Sub()
                   Dim engine As String = Program.Settings.searchengine
                   Using pages As New Pages
                       ' Pointing the engine at the local pages turns a search into a request for
                       ' find with the words appended; for example, jfour gives find?q=jfour.
                       Program.Settings.searchengine = pages.Root & "find?q="
                       Dim tab As frmBrowser = NewTab()
                       Try
                           Type(tab.SearchBar, "jfour", Keys.Enter)
                           Assert.True(pages.WasAsked("find"))
                           Assert.Equal(pages.Root & "find?q=jfour", tab.Addressbar.Text)
                           Assert.Contains("jfour", Program.Settings.SearchHistory.Cast(Of String))
                           ' The normal tab is closed through the window menu, and a private Ultra
                           ' Mode tab is opened. tab is reassigned to that new tab, and Finally
                           ' closes whichever tab is selected through the same menu.
                           Program.Window().CloseTabToolStripMenuItem1.PerformClick()
                           Program.Window().UltraModeToolStripMenuItem2.PerformClick()
                           tab = CType(Program.Selected(), frmBrowser)
                           Type(tab.SearchBar, "jprivate", Keys.Enter)
                           Assert.Equal(pages.Root & "find?q=jprivate", tab.Addressbar.Text)
                           ' A search in the private tab still navigates, but its words must stay
                           ' out of SearchHistory.
                           Assert.DoesNotContain("jprivate", Program.Settings.SearchHistory.Cast(Of String))
                       Finally
                           Program.Window().CloseTabToolStripMenuItem1.PerformClick()
                           Program.Settings.searchengine = engine
                       End Try
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub ButtonsPageMenuAndViewMenuMoveTheTab()
        Ui.Run(Sub()
                   Dim home As String = Program.Settings.Homepage
                   Using pages As New Pages
                       ' Builds three pages, j5a, j5b and j5home, each titled "J5 " plus its name.
                       For Each name In {"a", "b", "home"}
                           pages("j5" & name & ".html") = "<html><head><title>J5 " & name & "</title></head><body>" & name & "</body></html>"
                       Next
                       Program.Settings.Homepage = pages.Root & "j5home.html"
                       Dim window As Form1 = Program.Window()
                       Dim tab As frmBrowser = NewTab()
                       Try
                           Type(tab.Addressbar, pages.Root & "j5a.html", Keys.Enter)
                           Type(tab.Addressbar, pages.Root & "j5b.html", Keys.Enter)
                           ' Back and Forward are tried both as toolbar buttons and as page-menu
                           ' items, and each result is checked by title.
                           tab.Back.PerformClick()
                           Assert.Equal("J5 a", tab.Text)
                           tab.Forward.PerformClick()
                           Assert.Equal("J5 b", tab.Text)
                           tab.BackToolStripMenuItem.PerformClick()
                           Assert.Equal("J5 a", tab.Text)
                           tab.ForwardToolStripMenuItem.PerformClick()
                           Assert.Equal("J5 b", tab.Text)
                           ' Counts how often the server has been asked for j5b.html, so each
                           ' reload can be shown to reach the server.
                           Dim asked As Func(Of Integer) = Function() pages.Asked.Where(Function(p) p = "j5b.html").Count()
                           Dim before As Integer = asked()
                           tab.Reload.PerformClick()
                           tab.ReloadToolStripMenuItem.PerformClick()
                           window.RefreshToolStripMenuItem.PerformClick()
                           ' The three reloads (button, page menu, window menu) must each add
                           ' exactly one request.
                           Assert.Equal(before + 3, asked())
                           ' Stopping a page that has already loaded must leave it as it is.
                           tab.btnStop.PerformClick()
                           window.StopToolStripMenuItem1.PerformClick()
                           Assert.Equal("J5 b", tab.Text)
                           ' Home must load the Homepage setting, which was set above to the local
                           ' j5home page and is restored in Finally.
                           window.HomeToolStripMenuItem.PerformClick()
                           Assert.Equal("J5 home", tab.Text)
                       Finally
                           tab.Close()
                           Program.Settings.Homepage = home
                       End Try
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub PageMenuToolsShowWhatThePageHolds()
        Ui.Run(Sub()
                   Using pages As New Pages, away As New Internet
                       pages("j12.html") = "<html><head><title>J12 Page</title></head><body><p>twelve</p></body></html>"
                       Dim tab As frmBrowser = NewTab()
                       Dim desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
                       ' CreateDirectory does nothing when the folder already exists.
                       Directory.CreateDirectory(desktop) ' as on any desktop; this machine may have none
                       Try
                           Type(tab.Addressbar, pages.Root & "j12.html", Keys.Enter)
                           tab.ViewSourceToolStripMenuItem.PerformClick()
                           ' View Source and Properties show their forms through Program.Forms,
                           ' whose text and labels must hold the page's markup, address and title.
                           Assert.Contains("<p>twelve</p>", Program.Forms.ViewSource.RichTextBox1.Text)
                           tab.PropertiesToolStripMenuItem.PerformClick()
                           Assert.Equal(pages.Root & "j12.html", Program.Forms.Properties.Label5.Text)
                           Assert.Equal("J12 Page", Program.Forms.Properties.Label6.Text)
                           tab.CreateShortcutToolStripMenuItem.PerformClick()
                           ' The shortcut is a .url file on the desktop, named by the page title
                           ' and containing a URL= line with the address.
                           Assert.Contains("URL=" & pages.Root & "j12.html", File.ReadAllText(Path.Combine(desktop, "J12 Page.url")))
                           tab.TranslateToEnglishToolStripMenuItem.PerformClick()
                           ' Translate must ask the translation service with the page address
                           ' escaped as the u parameter, and the Internet proxy records that
                           ' request.
                           Assert.Contains("http://translate.google.com/translate?sl=auto&tl=en&u=" & Uri.EscapeDataString(pages.Root & "j12.html"), away.Asked)
                       Finally
                           Program.Forms.ViewSource.Close()
                           Program.Forms.Properties.Close()
                           File.Delete(Path.Combine(desktop, "J12 Page.url"))
                           ' If some other tab is left selected, it is closed first, then the test
                           ' tab.
                           If Program.Selected() IsNot tab Then Program.Selected().Close()
                           tab.Close()
                       End Try
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub DeveloperToolsShowAndEditThePageSource()
        Ui.Run(Sub()
                   Using pages As New Pages
                       pages("j12d.html") = "<html><head><title>J12 Dev</title></head><body><p>before edit</p></body></html>"
                       Dim tab As frmBrowser = NewTab()
                       Try
                           Type(tab.Addressbar, pages.Root & "j12d.html", Keys.Enter)
                           ' The status-bar label must open Panel2 with the page source in
                           ' RichTextBox1.
                           tab.ToolStripStatusLabel2.PerformClick()
                           Assert.True(tab.Panel2.Visible)
                           Assert.Contains("<p>before edit</p>", tab.RichTextBox1.Text)
                           tab.RichTextBox1.Text = "<p>after edit</p>"
                           ' Button3 must write the edited source into the page and hide the
                           ' panel, so the body's text becomes the edited paragraph's text.
                           tab.Button3.PerformClick()
                           Assert.False(tab.Panel2.Visible)
                           Assert.Equal("after edit", tab.FireWebBrowser.Document.Body.InnerText)
                           ' Inspect Element must open the same panel again.
                           tab.InspectElementToolStripMenuItem.PerformClick()
                           Assert.True(tab.Panel2.Visible)
                       Finally
                           tab.Close()
                       End Try
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub LinkImageAndBarMenusActOnWhatTheyName()
        Ui.Run(Sub()
                   Using pages As New Pages
                       pages("j13.html") = "<html><head><title>J13 Page</title></head><body><a href=""/j13b.html"">Linked words</a><img src=""j13.png""></body></html>"
                       pages("j13b.html") = "<html><head><title>J13 B</title></head><body>b</body></html>"
                       Dim tab As frmBrowser = NewTab()
                       Try
                           Type(tab.Addressbar, pages.Root & "j13.html", Keys.Enter)
                           ' The pointer is moved until the status text shows the link's address,
                           ' which is the relative href resolved against the page. A right click
                           ' there must set the link menu, ContextMenuStrip2, on the browser.
                           Down(tab, MouseButtons.Right, Aim(tab, Function(p) tab.FireWebBrowser.StatusText = pages.Root & "j13b.html"))
                           Assert.Same(tab.ContextMenuStrip2, tab.FireWebBrowser.ContextMenuStrip)
                           tab.CopyLinkLocationToolStripMenuItem.PerformClick()
                           Assert.Equal(pages.Root & "j13b.html", Clipboard.GetText())
                           ' Copy Linked Text must give the anchor's text, not its address.
                           tab.CopyLinkedTextToolStripMenuItem.PerformClick()
                           Assert.Equal("Linked words", Clipboard.GetText())
                           tab.OpenInNewTabToolStripMenuItem.PerformClick()
                           Assert.Equal("J13 B", Program.Selected().Text)
                           Program.Selected().Close()
                           ' The image is found from the element under the pointer; the DOM
                           ' reports HTML tag names in upper case, hence "IMG". The right click
                           ' there must set ContextMenuStrip6.
                           Down(tab, MouseButtons.Right, Aim(tab, Function(p) tab.FireWebBrowser.Document.GetElementFromPoint(p).TagName = "IMG"))
                           Assert.Same(tab.ContextMenuStrip6, tab.FireWebBrowser.ContextMenuStrip)
                           tab.CopyImageLocationToolStripMenuItem.PerformClick()
                           Assert.Equal(pages.Root & "j13.png", Clipboard.GetText())
                           ' An address put in the search bar and sent with this Go item must open
                           ' as a page rather than as a search.
                           tab.SearchBar.Text = pages.Root & "j13b.html"
                           tab.GoToolStripMenuItem1.PerformClick()
                           Assert.Equal("J13 B", tab.Text)
                       Finally
                           If Program.Selected() IsNot tab Then Program.Selected().Close()
                           tab.Close()
                       End Try
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub SpeedDialSlotOpensItsAddressOrAsksForIt()
        Ui.Run(Sub()
                   ' Both speed-dial slots are saved here and written back in Finally.
                   Dim slots As String() = {Program.Settings.Speed1, Program.Settings.Speed2}
                   Using pages As New Pages
                       pages("j14.html") = "<html><head><title>J14 Page</title></head><body>fourteen</body></html>"
                       Program.Settings.Speed1 = pages.Root & "j14.html"
                       ' Slot 2 is left empty, so clicking it must ask for an address.
                       Program.Settings.Speed2 = ""
                       Program.Window().SpeedDialToolStripMenuItem1.PerformClick()
                       Dim dial As frmBrowser = CType(Program.Selected(), frmBrowser)
                       Try
                           Assert.Equal("Speed Dial", dial.Text)
                           ' A slot's link shows goto:Speed1 or goto:Speed2 in the status text
                           ' when hovered, and clicking slot 1 must open its address in the dial
                           ' tab.
                           Down(dial, MouseButtons.Left, Aim(dial, Function(p) dial.FireWebBrowser.StatusText = "goto:Speed1"))
                           Assert.Equal("J14 Page", dial.Text)
                           dial.Back.PerformClick()
                           ' Slot 2 is located before the answer is armed, so the prompt appears
                           ' only on the click that follows. Ui.Answer then supplies the local
                           ' address and confirms it.
                           Dim slot2 As Point = Aim(dial, Function(p) dial.FireWebBrowser.StatusText = "goto:Speed2")
                           Ui.Answer(DialogResult.OK, pages.Root & "j14.html")
                           Down(dial, MouseButtons.Left, slot2)
                           ' The answered address must be stored in Speed2, and clicking slot 2
                           ' again, located anew, must now open it.
                           Assert.Equal(pages.Root & "j14.html", Program.Settings.Speed2)
                           Down(dial, MouseButtons.Left, Aim(dial, Function(p) dial.FireWebBrowser.StatusText = "goto:Speed2"))
                           Assert.Equal("J14 Page", dial.Text)
                       Finally
                           dial.Close()
                           Program.Settings.Speed1 = slots(0)
                           Program.Settings.Speed2 = slots(1)
                       End Try
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub DroppedFilesOpenInNewTabsAndDroppedTextFillsTheBars()
        Ui.Run(Sub()
                   Dim window As Form1 = Program.Window()
                   Dim files As String() = {Path.Combine(Path.GetTempPath(), "j24a.html"), Path.Combine(Path.GetTempPath(), "j24b.html")}
                   File.WriteAllText(files(0), "<html><head><title>J24 A</title></head><body>a</body></html>")
                   File.WriteAllText(files(1), "<html><head><title>J24 B</title></head><body>b</body></html>")
                   Dim before As Integer = window.TabControl1.TabPages.Count
                   ' Allowed is All and the effect starts as None, so the Copy checked after
                   ' DragEnter must come from the window's own handler.
                   Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, files), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
                   Raise(window, "OnDragEnter", drop)
                   Assert.Equal(DragDropEffects.Copy, drop.Effect)
                   Raise(window, "OnDragDrop", drop)
                   ' The tabs opened by the drop are taken as those after the earlier count, in
                   ' drop order.
                   Dim opened As List(Of Form) = window.TabControl1.TabPages.Forms.Skip(before).ToList()
                   Try
                       Assert.Equal({"J24 A", "J24 B"}, opened.Select(Function(f) f.Text))
                       Dim tab As frmBrowser = CType(opened(1), frmBrowser)
                       For Each bar In {tab.Addressbar, tab.SearchBar}
                           ' Each bar gets fresh args, so the effect checked is the one set by
                           ' that bar's own DragEnter.
                           Dim text As New DragEventArgs(New DataObject(DataFormats.Text, "dropped words"), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
                           Raise(bar, "OnDragEnter", text)
                           Assert.Equal(DragDropEffects.Copy, text.Effect)
                           Raise(bar, "OnDragDrop", text)
                           Assert.Equal("dropped words", bar.Text)
                       Next
                   Finally
                       ' Only the tabs the drop opened are closed here.
                       opened.ForEach(Sub(f) f.Close())
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' Stands in for the internet for the addresses the program makes up itself (www.X.com, the
    ''' search and translate sites): a loopback proxy for every address but 127.0.0.1 that records
    ''' what was asked and answers with a page titled by the host.
    ''' </summary>
    Private Class Internet
        Implements IDisposable

        Public ReadOnly Asked As New List(Of String)
        Private ReadOnly Listener As New HttpListener
        ''' <summary>
        ''' Field initialisers run before the constructor body, so this holds the proxy in use
        ''' before New replaces it, and Dispose puts it back.
        ''' </summary>
        Private ReadOnly Before As IWebProxy = WebRequest.DefaultWebProxy

        Public Sub New()
            ' Random.Next excludes its upper bound, so the port is between 21000 and 21999.
            Dim port As Integer = New Random().Next(21000, 22000)
            ' The + host takes requests for any host name on that port.
            Listener.Prefixes.Add("http://+:" & port & "/")
            Listener.Start()
            Listener.BeginGetContext(AddressOf Serve, Nothing)
            ' bypassOnLocal True and the bypass pattern 127\.0\.0\.1 send requests for the local
            ' Pages server direct, so only addresses elsewhere reach this proxy.
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port & "/", True, {"127\.0\.0\.1"})
        End Sub

        Private Sub Serve(result As IAsyncResult)
            Try
                Dim context As HttpListenerContext = Listener.EndGetContext(result)
                ' The next wait starts before this request is handled, so further requests are
                ' accepted while this one is answered.
                Listener.BeginGetContext(AddressOf Serve, Nothing)
                SyncLock Asked
                    Asked.Add(context.Request.RawUrl)
                End SyncLock
                Dim bytes As Byte() = Encoding.UTF8.GetBytes("<html><head><title>" & context.Request.Url.Host & "</title></head><body>away</body></html>")
                context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                context.Response.Close()
            Catch ex As Exception
            End Try
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            WebRequest.DefaultWebProxy = Before
            ' Closing the listener makes the pending EndGetContext throw inside Serve, where the
            ' empty Catch ends the chain of waits.
            Listener.Close()
        End Sub
    End Class
End Class
