Imports System.Reflection

''' <summary>The downloader fetches a file to the chosen path with progress, Downloads lists it,
''' and the Download Manager and a Lightning tab's Save Link offer the page's files for download.</summary>
Public Class DownloadTests

    ''' <summary>
    ''' Calls one of Control's protected On... methods through reflection, so the control's own
    ''' event handlers run as if the input had happened. The name must match a non-public instance
    ''' method declared on Control, or GetMethod returns Nothing and the Invoke call fails.
    ''' </summary>
    Private Shared Sub Raise(control As Control, name As String, args As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {args})
    End Sub

    <Fact>
    Public Sub DownloaderFetchesTheFileToThePathChosenAndDownloadsListsIt()
        ' The body is 20,008 characters: the eight of "sixteen " plus 20,000 x's. The later
        ' ReadAllText comparison checks that every one of them reached the file.
        Dim body As String = "sixteen " & New String("x"c, 20000)
        ' The GUID in "N" format gives each run its own file name in the temp folder. The Finally
        ' block deletes the file again.
        Dim target As String = Path.Combine(Path.GetTempPath(), "j16-" & Guid.NewGuid().ToString("N") & ".txt")
        Using pages As New Pages
            pages("j16.txt") = body
            Ui.Run(Sub()
                       Dim window As Form1 = Program.Window()
                       Try
                           window.FireWebDownloaderToolStripMenuItem.PerformClick()
                           Dim add As AddDownload = Program.Forms.AddDownload
                           add.ComboBox1.Text = pages.Root & "j16.txt"
                           add.ComboBox2.Text = target
                           add.Button1.PerformClick()
                           ' Last() takes the most recently opened progress form, so that
                           ' frmDownload windows left over from earlier runs are ignored.
                           Dim progress As frmDownload = Application.OpenForms.OfType(Of frmDownload)().Last()
                           ' The download finishes asynchronously, so WaitFor polls the status
                           ' label. If it never reads "Completed.", the label's current text
                           ' becomes the failure message.
                           Assert.True(Ui.WaitFor(Function() progress.Label4.Text = "Completed."), progress.Label4.Text)
                           Assert.Equal(100, progress.ProgressBar1.Value)
                           Assert.Equal(body, File.ReadAllText(target))
                           window.DownloadsToolStripMenuItem1.PerformClick()
                           ' The newest entry is the last list item. Its Text holds the address
                           ' and SubItems(1) holds the saved path.
                           Dim listed As ListViewItem = Program.Forms.Downloads.ListView1.Items.Cast(Of ListViewItem)().Last()
                           Assert.Equal({pages.Root & "j16.txt", target}, {listed.Text, listed.SubItems(1).Text})
                           Program.Forms.Downloads.Close()
                           progress.Close()
                       Finally
                           ' The recorded download and the file are removed even when an assertion
                           ' failed, so later tests don't see this entry in Downloads.
                           Program.Settings.Downloads.Remove(pages.Root & "j16.txt")
                           Program.Settings.DLsaved.Remove(target)
                           File.Delete(target)
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DownloadManagerListsThePagesImagesAndLinksAndOffersThemForDownload()
        Using pages As New Pages
            ' Both the image and the link use absolute addresses under pages.Root. The manager's
            ' lists are therefore expected to hold exactly those strings.
            pages("j16m.html") = "<html><head><title>J16 Files</title></head><body><img src=""" & pages.Root & "pic.png""><a href=""" & pages.Root & "file.zip"">file</a></body></html>"
            Ui.Run(Sub()
                       Dim window As Form1 = Program.Window()
                       Program.Click(window.Addtab)
                       Dim tab As frmBrowser = Program.Selected()
                       tab.Addressbar.Text = pages.Root & "j16m.html"
                       tab.GoToolStripMenuItem.PerformClick()
                       window.DownloadManagerToolStripMenuItem.PerformClick()
                       Dim manager As DownloadManager = Application.OpenForms.OfType(Of DownloadManager)().Last()
                       ' ListBox1 holds the page's image sources and ListBox2 its link targets,
                       ' each with exactly one entry here.
                       Assert.Equal({pages.Root & "pic.png"}, manager.ListBox1.Items.Cast(Of String)())
                       Assert.Equal({pages.Root & "file.zip"}, manager.ListBox2.Items.Cast(Of String)())
                       manager.ListBox2.SelectedIndex = 0
                       ' ListBox has no PerformClick, so the double-click is raised through
                       ' reflection on the selected link. It should open AddDownload with that
                       ' address filled in.
                       Raise(manager.ListBox2, "OnDoubleClick", EventArgs.Empty)
                       Dim add As AddDownload = Application.OpenForms.OfType(Of AddDownload)().Last()
                       Assert.Equal(pages.Root & "file.zip", add.ComboBox1.Text)
                       add.Close()
                       manager.Close()
                       tab.Close()
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SaveLinkInALightningTabOffersTheLinkForDownload()
        Using pages As New Pages
            pages("j16l.html") = "<html><head><title>J16 Link</title></head><body><a href=""" & pages.Root & "saved.zip"">save me</a></body></html>"
            Ui.Run(Sub()
                       Dim window As Form1 = Program.Window()
                       window.LightningModeToolStripMenuItem.PerformClick()
                       Dim tab As frmLightningBrowser = Program.Selected()
                       tab.Addressbar.Text = pages.Root & "j16l.html"
                       ' Enter in the address bar loads the page. The right-button press (one
                       ' click, x 12, y 12, no wheel delta) then goes straight to the Gecko
                       ' control. After it, Save Link is expected to offer saved.zip, the page's
                       ' only link.
                       Raise(tab.Addressbar, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                       Raise(tab.GeckoWebBrowser1, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 12, 12, 0))
                       tab.SaveLinkToolStripMenuItem.PerformClick()
                       Dim add As AddDownload = Application.OpenForms.OfType(Of AddDownload)().Last()
                       Assert.Equal(pages.Root & "saved.zip", add.ComboBox1.Text)
                       add.Close()
                       tab.Close()
                   End Sub)
        End Using
    End Sub
End Class
