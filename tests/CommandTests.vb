''' <summary>The Edit, View and File menus act on the selected tab.</summary>
''' <remarks>
''' On a normal tab, Cut/Copy/Paste/Select All/Find/Open send keys (SendKeys) and Zoom, Print, Print
''' Preview, Page Setup and Save call the Internet Explorer control (ActiveXInstance.ExecWB,
''' ShowPrintDialog, ...), which Mono's WebBrowser does not have: under Mono they do nothing, as the
''' handlers' On Error Resume Next allows. Open and Save on a Lightning tab ask for a file in Mono's
''' file dialog, which Ui.Answer cannot fill in.
''' </remarks>
Public Class CommandTests

    <Fact>
    Public Sub EditAndZoomActOnTheSelectedLightningTab()
        Using pages As New Pages
            pages("edit.html") = "<html><head><title>Edit Page</title></head><body><p>First line</p><p>Second line</p></body></html>"
            Ui.Run(Sub()
                       Dim window As Form1 = Program.Window()
                       window.LightningModeToolStripMenuItem.PerformClick()
                       Dim tab As frmLightningBrowser = Program.Selected()
                       Try
                           tab.Addressbar.Text = pages.Root & "edit.html"
                           tab.Button1.PerformClick()
                           Clipboard.SetText("nothing yet")
                           window.SelectAllToolStripMenuItem1.PerformClick()
                           window.CopyToolStripMenuItem1.PerformClick()
                           Assert.Contains("First line", Clipboard.GetText())
                           Assert.Contains("Second line", Clipboard.GetText())
                           window.FindOnThisPageToolStripMenuItem1.PerformClick()
                           Assert.True(tab.FindPanel.Visible)
                           Dim height As Integer = tab.GeckoWebBrowser1.Document.Body.OffsetHeight
                           window.ToolStripMenuItem14.PerformClick()
                           Assert.True(tab.GeckoWebBrowser1.Document.Body.OffsetHeight > height, "200% did not enlarge the page")
                           window.ToolStripMenuItem13.PerformClick()
                           Assert.Equal(height, tab.GeckoWebBrowser1.Document.Body.OffsetHeight)
                       Finally
                           window.CloseTabToolStripMenuItem1.PerformClick()
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub PropertiesDescribeTheSelectedTabsPage()
        Using pages As New Pages
            pages("about.html") = "<html><head><title>About Page</title></head><body>about</body></html>"
            Ui.Run(Sub()
                       Dim window As Form1 = Program.Window()
                       window.UltraModeToolStripMenuItem.PerformClick()
                       Dim tab As frmBrowser = Program.Selected()
                       Try
                           tab.Addressbar.Text = pages.Root & "about.html"
                           GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(tab.Addressbar, {New KeyEventArgs(Keys.Enter)})
                           window.PropertiesToolStripMenuItem1.PerformClick()
                           Dim shown As Properties = Program.Forms.Properties
                           Assert.True(shown.Visible)
                           Assert.Equal(pages.Root & "about.html", shown.Label5.Text)
                           Assert.Equal("About Page", shown.Label6.Text)
                           shown.Close()
                       Finally
                           window.CloseTabToolStripMenuItem1.PerformClick()
                       End Try
                   End Sub)
        End Using
    End Sub
End Class
