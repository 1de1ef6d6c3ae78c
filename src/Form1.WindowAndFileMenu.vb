' Runs the main browser window and its File and Edit menu commands, with each tab being a
' frmBrowser or frmLightningBrowser form shown as a page of TabControl1. Load fades the window in
' and opens the first tab, picking its kind from My.Settings.OpenLightningStartup and opening any
' path given on the command line. Dropped files, the Addtab button and menu items add more tabs,
' and each addition checks My.Settings.tabcount to decide whether to slide Addtab 200 pixels
' right. Menu commands find the selected tab's form, test which kind it is, and call its first
' child control late-bound.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each dropped path gets its own new frmBrowser tab. The page count is compared after the tab
    ''' is added, so three dropped files run the tabcount check three times with rising counts.
    ''' </summary>
    Private Sub Form1_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop

        Dim FileName As String
        For Each FileName In e.Data.GetData(DataFormats.FileDrop, True)

            Dim tab As New frmBrowser

            TabControl1.TabPages.Add(tab)

            For Each entry In My.Settings.tabcount
                ' Entries that match the current page count move Addtab 200 pixels right, and all
                ' other entries leave it where it is. For example, with tabcount holding 2 and 5,
                ' the button moves only when the count reaches 2 or 5.
                If (TabControl1.TabPages.Count <> entry) Then

                    Addtab.Location = New Point(Addtab.Location.X + 0, Addtab.Location.Y + 0)
                Else
                    Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)
                End If
            Next

            tab.FireWebBrowser.Navigate(FileName)
        Next


    End Sub


    ''' <summary>
    ''' Only file lists get the Copy effect. Any other data is refused here, so DragDrop never
    ''' receives it.
    ''' </summary>
    Private Sub Form1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If


    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only when there are zero or several tabs. Answering No cancels the
        ' close.
        If TabControl1.TabPages.Count <> 1 Then


            If MessageBox.Show("FireWeb have multiple tabs opened.Are you sure want to close Fireweb", "FireWeb", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                e.Cancel = False
            Else
                e.Cancel = True
            End If

        End If

        ' LastSession is cleared and rebuilt from the history folder each time FormClosing runs.
        ' The order of its entries follows the order GetFiles returns, and that order is not
        ' guaranteed.
        My.Settings.LastSession.Clear()

        Dim historyFolder As New DirectoryInfo(Application.StartupPath & "\User Data\History\")
        For Each historyFile As FileInfo In historyFolder.GetFiles()
            Dim parts As String() = Split(File.ReadAllText(historyFile.FullName), "URL=")
            My.Settings.LastSession.Add(parts(UBound(parts)))
        Next
    End Sub


    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Refresh()
        ' Fades the window in over roughly a second by sleeping 100 ms per step on the UI thread,
        ' so the window takes no input until the fade ends.
        For LoadingOpacity = 0 To 1.1 Step 0.1
            Opacity = LoadingOpacity
            Refresh()
            Threading.Thread.Sleep(100)
        Next
        FasterStartup(True, 1000, True, True, True)
        Show()
        Show()
        If Not My.Settings.OpenLightningStartup Then
            Dim tab As New frmBrowser

            TabControl1.TabPages.Add(tab)

            Dim CmdLines As String
            ' Command() returns the arguments after the program name, which is how a file opened
            ' from Explorer arrives here.
            CmdLines = Command()
            If CmdLines <> "" Then

                ' Quotes are a problem when opening documents from the
                ' Explorer.  Double quotes are generally at the beginning and
                ' end of the command line.  They are removed.
                CmdLines = Replace(CmdLines, ControlChars.Quote, "")
                tab.Addressbar.Text = CmdLines
                ' The fourth argument passes a User-Agent header line along with the first
                ' request.
                tab.FireWebBrowser.Navigate(tab.Addressbar.Text, Nothing, Nothing, "User-Agent:Mozilla/5.0(Windows)Lightning Engine/1.0(KHTML/like Gecko)FireWeb/1.0 Chrome/20.0.1132.47")

            End If
        Else
            ' Lightning startup first adds a frmBrowser page and then the lightning page. The
            ' frmBrowser page is closed at the end, which leaves the lightning tab open.
            Dim tab As New frmBrowser

            TabControl1.TabPages.Add(tab)

            For Each entry In My.Settings.tabcount
                If (TabControl1.TabPages.Count <> entry) Then

                    Addtab.Location = New Point(Addtab.Location.X + 0, Addtab.Location.Y + 0)
                Else
                    Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)
                End If
            Next
            Dim lightningTab As New frmLightningBrowser
            TabControl1.TabPages.Add(lightningTab)

            Dim CmdLines As String
            CmdLines = Command()
            If CmdLines <> "" Then

                ' Quotes are a problem when opening documents from the
                ' Explorer.  Double quotes are generally at the beginning and
                ' end of the command line.  They are removed.
                CmdLines = Replace(CmdLines, ControlChars.Quote, "")
                lightningTab.Addressbar.Text = CmdLines
                ' The Gecko control is navigated without the header string that the other branch
                ' sends.
                lightningTab.GeckoWebBrowser1.Navigate(lightningTab.Addressbar.Text)

            End If
            tab.Close()

        End If
    End Sub

    ''' <summary>
    ''' Repaints, updates and shows the form before any tab exists. Load does not read the Boolean
    ''' result.
    ''' </summary>
    Private Function FasterStartup(ByVal startup As Boolean, ByVal speed As Integer, ByVal AntiCrash As Boolean, ByVal AntiFreeze As Boolean, ByVal SmoothStart As Boolean) As Boolean
        Me.Refresh()
        Me.Update()
        Me.Show()

        Me.Show()
    End Function

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' End stops the process at once without raising FormClosing, so closing the last tab never
        ' prompts and never rebuilds LastSession. It also skips the save on exit, so the settings
        ' are saved first.
        If TabControl1.TabPages.Count = 0 Then
            My.Settings.Save()
            End
        End If

    End Sub

    ''' <summary>
    ''' With no tab selected, the cast yields Nothing and neither TypeOf test matches, so the title
    ''' stays as it was. Any error is skipped by On Error Resume Next.
    ''' </summary>
    Private Sub TabControl1_SelectedTabChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedTabChanged
        On Error Resume Next
        Dim selectedForm As Form = DirectCast(TabControl1.SelectedForm, Form)
        If TypeOf selectedForm Is frmBrowser Then
            ' The title reads as the page form's text, then " - ", then the product name.
            Me.Text = selectedForm.Text & " - " & Application.ProductName
        End If
        If TypeOf selectedForm Is frmLightningBrowser Then
            Me.Text = selectedForm.Text & " - " & Application.ProductName
        End If
    End Sub

    ''' <summary>
    ''' Here tabcount is checked before the new page is added, unlike in DragDrop. So with 3 pages
    ''' open and a tabcount entry of 3, Addtab moves right and then the fourth page is added.
    ''' </summary>
    Private Sub Addtab_Click(sender As System.Object, e As System.EventArgs) Handles Addtab.Click


        If Not My.Settings.OpenLightningStartup Then
            Dim tab As New frmBrowser
            For Each entry In My.Settings.tabcount
                If (TabControl1.TabPages.Count <> entry) Then

                    Addtab.Location = New Point(Addtab.Location.X + 0, Addtab.Location.Y + 0)
                Else
                    Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)
                End If
            Next
            TabControl1.TabPages.Add(tab)


        Else
            Dim tab As New frmLightningBrowser
            For Each entry In My.Settings.tabcount
                If (TabControl1.TabPages.Count <> entry) Then

                    Addtab.Location = New Point(Addtab.Location.X + 0, Addtab.Location.Y + 0)
                Else
                    Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)
                End If
            Next
            TabControl1.TabPages.Add(tab)

        End If
    End Sub


    ''' <summary>
    ''' Toggles the window between shown and hidden from the taskbar. Hiding also minimizes the
    ''' window and sets its size to zero.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If ShowInTaskbar Then
            ShowInTaskbar = False
            WindowState = FormWindowState.Minimized
            Height = 0
            Width = 0
        Else
            ShowInTaskbar = True
            WindowState = FormWindowState.Normal
        End If

    End Sub


    Private Sub ExitToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        ' End skips the save on exit, so the settings are saved first.
        My.Settings.Save()
        End
    End Sub

    ''' <summary>
    ''' Always adds a frmBrowser tab, whatever OpenLightningStartup says.
    ''' </summary>
    Private Sub UltraModeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UltraModeToolStripMenuItem.Click
        Dim tab As New frmBrowser
        For Each entry In My.Settings.tabcount
            If (TabControl1.TabPages.Count <> entry) Then

                Addtab.Location = New Point(Addtab.Location.X + 0, Addtab.Location.Y + 0)
            Else
                Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)
            End If
        Next
        TabControl1.TabPages.Add(tab)
    End Sub


    Private Sub NewTabToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles NewTabToolStripMenuItem1.Click
        ' Routes through the Ultra Mode item, so New Tab always adds a frmBrowser tab.
        UltraModeToolStripMenuItem.PerformClick()
    End Sub

    Private Sub CloseTabToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CloseTabToolStripMenuItem1.Click
        ' Closing the last page leaves zero tabs, and Timer1 then saves the settings and ends the
        ' process.
        TabControl1.SelectedForm.close()
    End Sub

    Private Sub PrintToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem1.Click
        ' The menu commands below assume the browser control is the first child of the tab form
        ' and call it late-bound by name. If there is no tab or no such member, On Error Resume
        ' Next skips the call and the command does nothing.
        On Error Resume Next
        Dim selectedForm As Form = DirectCast(TabControl1.SelectedForm, Form)
        If TypeOf selectedForm Is frmBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).ShowPrintDialog
        End If
        If TypeOf selectedForm Is frmLightningBrowser Then
            ' The Gecko tab prints by running window.print() in the page itself.
            TabControl1.SelectedForm.Controls.Item(0).Navigate("javascript: window.print()")
        End If

    End Sub
    Private Sub PrintPreviewToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles PrintPreviewToolStripMenuItem1.Click
        On Error Resume Next
        Dim selectedForm As Form = DirectCast(TabControl1.SelectedForm, Form)
        If TypeOf selectedForm Is frmBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).ShowPrintPreviewDialog
        End If
        If TypeOf selectedForm Is frmLightningBrowser Then
            ' Print preview opens in a separate GeckoForms window that loads a chrome page, not in
            ' the selected tab.
            Dim PrintPreview As New GeckoForms
            PrintPreview.Show()
            PrintPreview.GeckoForm.Navigate("chrome://global/content/printPreviewProgress.xul")
        End If

    End Sub

    Private Sub PageSetupToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles PageSetupToolStripMenuItem1.Click
        On Error Resume Next
        Dim selectedForm As Form = DirectCast(TabControl1.SelectedForm, Form)
        If TypeOf selectedForm Is frmBrowser Then
            TabControl1.SelectedForm.Controls.Item(0).ShowPageSetupDialog
        End If
        On Error Resume Next
        If TypeOf selectedForm Is frmLightningBrowser Then
            ' Page setup likewise opens a separate GeckoForms window on a chrome page.
            Dim PageSetUp As New GeckoForms
            PageSetUp.Show()
            PageSetUp.GeckoForm.Navigate("chrome://global/content/printPageSetup.xul")
        End If

    End Sub

    Private Sub DuplicateTabToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles DuplicateTabToolStripMenuItem2.Click
        ' The first control of either browser kind has a Url, read at runtime by name; a tab with
        ' no page yet has none, and its duplicate opens blank.
        My.Settings.DuplicateTab = "" & TabControl1.SelectedForm.Controls.Item(0).Url?.ToString()
        ' The copy is always a frmBrowser tab, even when the source is a lightning tab.
        ' My.Settings.DuplicateTab carries the URL between the two steps.
        Dim tab As New frmBrowser()

        TabControl1.TabPages.Add(tab)

        ' Addtab moves 200 pixels right every time, without the tabcount check.
        Addtab.Location = New Point(Addtab.Location.X + 200, Addtab.Location.Y + 0)

        tab.FireWebBrowser.Navigate(My.Settings.DuplicateTab)
    End Sub


    Private Sub NewWindowToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles NewWindowToolStripMenuItem1.Click
        ' Each new Form1 has its own tabs but shares the process. Exit, or an empty TabControl1 in
        ' any window, ends every window at once through End.
        Dim newWindow As New Form1()
        newWindow.Show()
    End Sub

    Private Sub FireWebDownloaderToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FireWebDownloaderToolStripMenuItem.Click
        AddDownload.Show()
    End Sub


    Private Sub OpenToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem1.Click
        On Error Resume Next
        Dim selectedForm As Form = DirectCast(TabControl1.SelectedForm, Form)
        If TypeOf selectedForm Is frmBrowser Then
            ' The web control handles the Ctrl+O keystroke itself. It must have focus first,
            ' because SendKeys goes to whichever control is focused.
            TabControl1.SelectedForm.Controls.Item(0).Focus
            SendKeys.Send("^o")
        End If


        If TypeOf selectedForm Is frmLightningBrowser Then

            'create a dialog box
            Dim od As New OpenFileDialog

            'filter the type of files that can be opened
            od.Filter = "Web Pages|*.htm;*.html|Text Files|*.txt"

            'if a file was selected in the dialog box...
            If od.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                'open the file in GeckoFX
                Me.TabControl1.SelectedForm.Controls.Item(0).Navigate(od.FileName)

            End If
        End If

    End Sub

    Private Sub SaveToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem1.Click
        On Error Resume Next
        Dim selectedForm As Form = DirectCast(TabControl1.SelectedForm, Form)
        If TypeOf selectedForm Is frmBrowser Then
            ' This opens the control's own Save As dialog, which picks the file name and format.
            TabControl1.SelectedForm.Controls.Item(0).ShowSaveAsDialog
        End If

        If TypeOf selectedForm Is frmLightningBrowser Then
            'creat a dialog box
            Dim sd As New SaveFileDialog

            'filter the type of files that can be saved
            sd.Filter = "Web Pages|*.htm;*.html|Web Archieves|*.mht;*.mhtml|Text Files|*.txt"

            'if a file was selected in the dialog box...
            If sd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                'save the file from GeckoFX
                TabControl1.SelectedForm.Controls.Item(0).SaveDocument(sd.FileName)

            End If
        End If
    End Sub

    Private Sub CutToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        On Error Resume Next
        Dim selectedForm As Form = DirectCast(TabControl1.SelectedForm, Form)
        If TypeOf selectedForm Is frmBrowser Then

            ' As with Open, focus is moved to the browser so the Ctrl+X keystroke reaches the
            ' page.
            TabControl1.SelectedForm.Controls.Item(0).Focus
            SendKeys.Send("^x")
        End If
        If TypeOf selectedForm Is frmLightningBrowser Then
            ' The Gecko control cuts directly, with no keystroke or focus change needed.
            TabControl1.SelectedForm.Controls.Item(0).CutSelection

        End If
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        On Error Resume Next
        Dim selectedForm As Form = DirectCast(TabControl1.SelectedForm, Form)
        If TypeOf selectedForm Is frmBrowser Then
            ' Ctrl+C reaches the page only after the browser control has focus.
            TabControl1.SelectedForm.Controls.Item(0).Focus
            SendKeys.Send("^c")
        End If
        If TypeOf selectedForm Is frmLightningBrowser Then
            ' The Gecko control copies the selection directly.
            TabControl1.SelectedForm.Controls.Item(0).CopySelection
        End If
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        On Error Resume Next
        Dim selectedForm As Form = DirectCast(TabControl1.SelectedForm, Form)
        If TypeOf selectedForm Is frmBrowser Then
            ' Ctrl+V reaches the page only after the browser control has focus.
            TabControl1.SelectedForm.Controls.Item(0).Focus
            SendKeys.Send("^v")
        End If
        If TypeOf selectedForm Is frmLightningBrowser Then
            ' The Gecko control pastes directly at its current insertion point.
            TabControl1.SelectedForm.Controls.Item(0).Paste()
        End If
    End Sub

End Class
