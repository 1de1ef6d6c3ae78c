''' <summary>The Help menu's windows open with their content, an unhandled exception opens the
''' crash report showing it, and the add-ons store and homepage open in Lightning tabs.</summary>
Public Class HelpTests

    <Fact>
    Public Sub HelpAboutAndUpdatesWindowsShowTheirContent()
        Ui.Run(Sub()
                   Dim window As Form1 = Program.Window()
                   ' Each menu item shows a form reached through Program.Forms. All three forms
                   ' stay open until the end of the test, where they are closed in turn.
                   window.HelpToolStripMenuItem2.PerformClick()
                   Assert.Contains("Address bar", Program.Forms.Help.WebBrowser1.DocumentText)
                   window.AboutToolStripMenuItem1.PerformClick()
                   ' The product name and version are compared as one array, so a failure shows
                   ' both labels together.
                   Assert.Equal({"FireWeb", "Version 1.0.0.0"}, {Program.Forms.AboutFireWeb.LabelProductName.Text, Program.Forms.AboutFireWeb.LabelVersion.Text})
                   window.CheckForUpdatesToolStripMenuItem1.PerformClick()
                   Assert.StartsWith("You are running FireWeb version ", Program.Forms.CheckForUpdates.Label1.Text)
                   Program.Forms.CheckForUpdates.Button1.PerformClick()
                   Program.Forms.AboutFireWeb.OKButton.PerformClick()
                   Program.Forms.Help.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SendBugsSavesTheReportWritten()
        Dim reports As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "User Data", "Crash Reports")
        Ui.Run(Sub()
                   ' The reports already present are recorded first, so the new report can be
                   ' found by difference. If the folder does not exist yet, the list is empty.
                   Dim before As String() = If(Directory.Exists(reports), Directory.GetFiles(reports), {})
                   Program.Window().SendBugsAndCrashesToQuadeliaToolStripMenuItem.PerformClick()
                   Dim reporter As Crashreporter = Program.Forms.Crashreporter
                   reporter.TextBox1.Text = "J22 the page froze"
                   reporter.Button1.PerformClick()
                   ' Single fails unless sending wrote exactly one new file.
                   Dim written As String = Directory.GetFiles(reports).Except(before).Single()
                   Assert.StartsWith("J22 the page froze", File.ReadAllText(written))
                   Assert.False(reporter.Visible)
                   ' The written report is deleted so it doesn't count in later runs.
                   File.Delete(written)
               End Sub)
    End Sub

    ' The application's UnhandledException handler is joined to the UI thread's unhandled exceptions
    ' as soon as the application object exists.
    <Fact>
    Public Sub UnhandledExceptionOpensTheCrashReportShowingIt()
        Ui.Run(Sub()
                   Program.Window()
                   ' The application object has to exist for its UnhandledException handler to be
                   ' attached. The assert confirms that Program.Window created it.
                   Assert.NotNull(ElreVex.My.MyProject.Application)
                   ' OnThreadException raises Application.ThreadException directly, the route an
                   ' unhandled exception on the UI thread takes, without anything actually being
                   ' thrown.
                   Application.OnThreadException(New InvalidOperationException("J22 fault"))
                   Dim reporter As Crashreporter = Program.Forms.Crashreporter
                   Assert.True(reporter.Visible)
                   ' The first box keeps its prompt text. The second must start with the
                   ' exception's type name, a CRLF and its message.
                   Assert.Equal("Type the Bug or Problem.", reporter.TextBox1.Text)
                   Assert.StartsWith("System.InvalidOperationException" & vbCrLf & "J22 fault", reporter.TextBox2.Text)
                   reporter.Button2.PerformClick()
               End Sub)
    End Sub

    ' Both pages lie outside this machine, so each navigation is only recorded and cancelled.
    <Fact>
    Public Sub AddonsAndHomepageOpenLightningTabsOnTheSite()
        Ui.Run(Sub()
                   Dim window As Form1 = Program.Window()
                   Dim asked As New List(Of String)
                   ' The handler runs on every tab switch. Only Lightning tabs get a Navigating
                   ' handler, and that handler records each address and cancels the navigation.
                   Dim watch As EventHandler = Sub()
                                                   Dim tab = TryCast(window.TabControl1.SelectedForm, frmLightningBrowser)
                                                   If tab Is Nothing Then Exit Sub
                                                   AddHandler tab.GeckoWebBrowser1.Navigating, Sub(s, e)
                                                                                                   asked.Add(e.Uri.ToString())
                                                                                                   e.Cancel = True
                                                                                               End Sub
                                               End Sub
                   ' The handler is attached before the clicks, so each tab the menu items create
                   ' is caught as it becomes selected.
                   AddHandler window.TabControl1.SelectedTabChanged, watch
                   window.GetMoreAddonsForFireWebToolStripMenuItem.PerformClick()
                   Dim addons As frmLightningBrowser = Program.Selected()
                   window.ElreVexHomepageToolStripMenuItem.PerformClick()
                   Dim homepage As frmLightningBrowser = Program.Selected()
                   ' Detaching here keeps the handler from watching tabs opened by later tests.
                   RemoveHandler window.TabControl1.SelectedTabChanged, watch
                   ' The addresses are compared in click order. Any extra navigation makes the
                   ' lists unequal.
                   Assert.Equal({"https://browser-site.example/addons-store", "https://browser-site.example/"}, asked)
                   ' The second menu item must open a tab of its own rather than reuse the add-ons
                   ' tab.
                   Assert.NotSame(addons, homepage)
                   homepage.Close()
                   addons.Close()
               End Sub)
    End Sub
End Class
