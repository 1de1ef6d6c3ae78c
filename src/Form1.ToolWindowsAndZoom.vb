' Handles the main window's menu commands that open tool windows, open new browser tabs and set
' the zoom of the current tab. New tabs go into TabControl1 as frmBrowser or frmLightningBrowser
' forms. Before each one is added, the Addtab button is shifted right by 200 once for every
' My.Settings.tabcount entry that equals the current page count. The zoom items look at
' TabControl1.SelectedForm and drive the first control in that form through late-bound calls
' guarded by On Error Resume Next. The secure-data items run only when EnableFireWebSecure is set,
' and they go through a FireWeb_Login window.
Imports System.ComponentModel
Imports System.Security.Cryptography
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables the reopen item only when ListBox1 holds at least one entry. The check runs every
    ''' time the menu opens, so the item stays current without other code having to update it.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListBox1.Items.Count = 0 Then
            ReopenClosedTabToolStripMenuItem.Enabled = False
        Else
            ReopenClosedTabToolStripMenuItem.Enabled = True
        End If
    End Sub
    Private Sub FireWebNoteBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FireWebNoteBookToolStripMenuItem.Click
        NoteBook.Show()
    End Sub

    Private Sub FireWebImageEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FireWebImageEditorToolStripMenuItem.Click
        ImageEditor.Show()
    End Sub

    ''' <summary>
    ''' Opens a frmBrowser tab whose PrivateMode text is "True". The tabcount loop runs before the
    ''' page is added, so it compares against the old page count. For example, with three pages open
    ''' and a tabcount entry of 3, Addtab moves 200 to the right. Entries that don't match leave it
    ''' in place, and a value listed twice moves it twice.
    ''' </summary>
    Private Sub UltraModeToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraModeToolStripMenuItem2.Click
        Dim tab As New frmBrowser
        For Each entry In My.Settings.tabcount
            If Not TabControl1.TabPages.Count = entry Then
                Addtab.Location = New Point(Addtab.Location.X + 0, Addtab.Location.Y + 0)
            Else
                Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)
            End If
        Next
        TabControl1.TabPages.Add(tab)
        tab.PrivateMode.Text = "True"
    End Sub
    ''' <summary>
    ''' Same steps as the handler above, using frmLightningBrowser.
    ''' </summary>
    Private Sub LightningModeToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LightningModeToolStripMenuItem2.Click
        Dim tab As New frmLightningBrowser
        For Each entry In My.Settings.tabcount
            If Not TabControl1.TabPages.Count = entry Then
                Addtab.Location = New Point(Addtab.Location.X + 0, Addtab.Location.Y + 0)
            Else
                Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)
            End If
        Next
        TabControl1.TabPages.Add(tab)
        tab.PrivateMode.Text = "True"
    End Sub
    ''' <summary>
    ''' Only shows a message unless EnableFireWebSecure is on. Otherwise it shows a new
    ''' FireWeb_Login and passes it FireWebSecureSettings through openform, which is assigned after
    ''' Show.
    ''' </summary>
    Private Sub FireWebSecureSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FireWebSecureSettingsToolStripMenuItem.Click
        If My.Settings.EnableFireWebSecure = False Then
            MsgBox("Enable FireWeb Secure to Use this Feature.")
        Else
            Dim logf As New FireWeb_Login
            logf.Show()
            logf.openform = FireWebSecureSettings
        End If
    End Sub

    ''' <summary>
    ''' Same gate and login path as above, with FillDataFromSecure as the target form.
    ''' </summary>
    Private Sub FillDataFromFireWebSecureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillDataFromFireWebSecureToolStripMenuItem.Click
        If My.Settings.EnableFireWebSecure = False Then
            MsgBox("Enable FireWeb Secure to Use this Feature.")
        Else
            Dim logf As New FireWeb_Login
            logf.Show()
            logf.openform = FillDataFromSecure
        End If
    End Sub

    ''' <summary>
    ''' Sets the selected tab to the 100 level. Each zoom item passes one value to both engines: a
    ''' factor to SetFullZoomAttribute for frmLightningBrowser (here 1), and that factor times 100
    ''' to ExecWB for frmBrowser (here 100). So item 17's factor 10 becomes 1000. Both calls are
    ''' late-bound on the tab form's first control, and any run-time error is skipped. With no
    ''' selected form neither TypeOf test passes and nothing changes.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        On Error Resume Next
        Dim activeFrm As Form = TabControl1.SelectedForm
        If TypeOf activeFrm Is frmLightningBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).GetMarkupDocumentViewer.SetFullZoomAttribute(1)
        End If
        On Error Resume Next
        If TypeOf activeFrm Is frmBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).ActiveXInstance.ExecWB(63, 1, 100, 0)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Factor 2 for frmLightningBrowser, 200 for frmBrowser.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        On Error Resume Next
        Dim activeFrm As Form = TabControl1.SelectedForm
        If TypeOf activeFrm Is frmLightningBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).GetMarkupDocumentViewer.SetFullZoomAttribute(2)
        End If
        On Error Resume Next
        If TypeOf activeFrm Is frmBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).ActiveXInstance.ExecWB(63, 1, 200, 0)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Factor 2.5 for frmLightningBrowser, 250 for frmBrowser. This is the only fractional factor.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        On Error Resume Next
        Dim activeFrm As Form = TabControl1.SelectedForm
        If TypeOf activeFrm Is frmLightningBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).GetMarkupDocumentViewer.SetFullZoomAttribute(2.5)
        End If
        On Error Resume Next
        If TypeOf activeFrm Is frmBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).ActiveXInstance.ExecWB(63, 1, 250, 0)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Factor 5 for frmLightningBrowser, 500 for frmBrowser.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        On Error Resume Next
        Dim activeFrm As Form = TabControl1.SelectedForm
        If TypeOf activeFrm Is frmLightningBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).GetMarkupDocumentViewer.SetFullZoomAttribute(5)
        End If
        On Error Resume Next
        If TypeOf activeFrm Is frmBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).ActiveXInstance.ExecWB(63, 1, 500, 0)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Factor 10 for frmLightningBrowser, 1000 for frmBrowser.
    ''' </summary>
    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        On Error Resume Next
        Dim activeFrm As Form = TabControl1.SelectedForm
        If TypeOf activeFrm Is frmLightningBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).GetMarkupDocumentViewer.SetFullZoomAttribute(10)
        End If
        On Error Resume Next
        If TypeOf activeFrm Is frmBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).ActiveXInstance.ExecWB(63, 1, 1000, 0)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Shows a MessagePoper describing QuickFill together with the QuickFill window. Both are
    ''' opened with Show, so both appear at once.
    ''' </summary>
    Private Sub QuickFillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickFillToolStripMenuItem.Click
        Dim msg As New MessagePoper
        msg.Message.Text = "Quickfill helps in filling webforms instantly.You can save text and fill it in web forms anytime instantly"
        msg.Show()
        QuickFill.Show()
    End Sub
    ''' <summary>
    ''' This handler and the next two create a new window on every click, so several copies can be
    ''' open at the same time.
    ''' </summary>
    Private Sub FireWebPDFViewerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FireWebPDFViewerToolStripMenuItem.Click
        Dim viewer As New PDFViewer
        viewer.Show()
    End Sub
    Private Sub FireWebAudioPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FireWebAudioPlayerToolStripMenuItem.Click
        Dim player As New FireWebAudioPlayer
        player.Show()
    End Sub

    Private Sub FireWebTorrentDownloaderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FireWebTorrentDownloaderToolStripMenuItem.Click
        Dim torrentDownloader As New FireWebTorrentDownloader
        torrentDownloader.Show()
    End Sub

    ''' <summary>
    ''' Opens the add-ons store in a new frmLightningBrowser tab after the same Addtab adjustment as
    ''' other new tabs. Navigation starts only once the page is in TabControl1.
    ''' </summary>
    Private Sub GetMoreAddonsForFireWebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetMoreAddonsForFireWebToolStripMenuItem.Click
        Dim tab As New frmLightningBrowser
        For Each entry In My.Settings.tabcount
            If Not TabControl1.TabPages.Count = entry Then
                Addtab.Location = New Point(Addtab.Location.X + 0, Addtab.Location.Y + 0)
            Else
                Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)
            End If
        Next
        TabControl1.TabPages.Add(tab)
        tab.GeckoWebBrowser1.Navigate("https://browser-site.example/addons-store")
    End Sub
    ''' <summary>
    ''' Same as the handler above, but navigates to the site's home page.
    ''' </summary>
    Private Sub ElreVexHomepageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElreVexHomepageToolStripMenuItem.Click
        Dim tab As New frmLightningBrowser
        For Each entry In My.Settings.tabcount
            If Not TabControl1.TabPages.Count = entry Then
                Addtab.Location = New Point(Addtab.Location.X + 0, Addtab.Location.Y + 0)
            Else
                Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)
            End If
        Next
        TabControl1.TabPages.Add(tab)
        tab.GeckoWebBrowser1.Navigate("https://browser-site.example/")
    End Sub

End Class
