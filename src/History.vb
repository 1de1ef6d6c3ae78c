Imports System.IO

''' <summary>
''' History window. Each .fwh file in User Data\History is one visited page: the file name is the
''' title and the content is the address.
''' </summary>
Public Class History
    Private Sub History_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Directory.Exists(Application.StartupPath & "\User Data\History\") Then Exit Sub
        For Each file As FileInfo In New DirectoryInfo(Application.StartupPath & "\User Data\History\").GetFiles("*.fwh")
            Dim lvt As ListViewItem = ListView1.Items.Add(Path.GetFileNameWithoutExtension(file.Name))
            lvt.SubItems.Add(IO.File.ReadAllText(file.FullName))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, ListView1.DoubleClick
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Dim url As String = ListView1.SelectedItems(0).SubItems(1).Text
        ' As in the Bookmarks window, OpenLightningStartup decides the kind of the new tab.
        Dim tab As Form
        If My.Settings.OpenLightningStartup = False Then tab = New frmBrowser() Else tab = New frmLightningBrowser()
        Form1.TabControl1.TabPages.Add(tab)
        For Each entry In My.Settings.tabcount
            If Form1.TabControl1.TabPages.Count = entry Then
                Form1.Addtab.Location = New Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)
            End If
        Next
        If TypeOf tab Is frmBrowser Then
            CType(tab, frmBrowser).FireWebBrowser.Navigate(url)
        Else
            CType(tab, frmLightningBrowser).GeckoWebBrowser1.Navigate(url)
        End If
    End Sub
End Class
