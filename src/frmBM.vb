' Shows a bookmark list and opens a chosen bookmark in a new tab of Form1. On load, ListView1 is
' filled first from every file in the User Data\Bookmarks folder under the startup path, then from
' the BmURL and BmTitle settings. In each item the text is the address and the subitem is the
' name. Opening a bookmark reads only the item text, so both sources must put the address there.
Imports System.IO
Imports System.Security.Cryptography

Public Class frmBM
    Private Sub frmBM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' GetFiles throws if this folder doesn't exist. Each file's entire contents, line breaks
        ' included, become the item text, and its file name becomes the subitem.
        Dim bookmarkFolder As New DirectoryInfo(System.Windows.Forms.Application.StartupPath & "\User Data\Bookmarks\")
        Dim files As FileInfo() = bookmarkFolder.GetFiles()
        Dim file As FileInfo
        For Each file In files
            Dim lvt As ListViewItem
            lvt = ListView1.Items.Add(IO.File.ReadAllText(file.FullName))
            lvt.SubItems.Add(file.Name)
        Next
        ' Normal tabs keep their bookmarks in the BmURL and BmTitle settings.
        For i As Integer = 0 To My.Settings.BmURL.Count - 1
            ' BmTitle is read at BmURL's positions, so it needs at least as many entries. The loop
            ' is bounded by BmURL alone.
            ListView1.Items.Add(My.Settings.BmURL(i)).SubItems.Add(My.Settings.BmTitle(i))
        Next

    End Sub

    ''' <summary>
    ''' Does nothing when no item is selected. OpenLightningStartup picks which tab type is created.
    ''' Here the page is added before the tabcount loop, so the compared count already includes the
    ''' new tab.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If ListView1.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        If My.Settings.OpenLightningStartup = False Then
            Dim brw As New frmBrowser()
            Form1.TabControl1.TabPages.Add(brw)
            For Each entry In My.Settings.tabcount
                If Not Form1.TabControl1.TabPages.Count = entry Then
                    Form1.Addtab.Location = New Point(Form1.Addtab.Location.X + 0, Form1.Addtab.Location.Y + 0)
                Else
                    Form1.Addtab.Location = New Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)
                End If
            Next
            brw.FireWebBrowser.Navigate(ListView1.SelectedItems(0).Text)

        Else
            Dim lw As New frmLightningBrowser()
            Form1.TabControl1.TabPages.Add(lw)
            For Each entry In My.Settings.tabcount
                If Not Form1.TabControl1.TabPages.Count = entry Then
                    Form1.Addtab.Location = New Point(Form1.Addtab.Location.X + 0, Form1.Addtab.Location.Y + 0)
                Else
                    Form1.Addtab.Location = New Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)
                End If
            Next
            lw.GeckoWebBrowser1.Navigate(ListView1.SelectedItems(0).Text)


        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ClearBrowserHistory.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
