''' <summary>
''' Search history window. Lists My.Settings.SearchHistory and searches the chosen text again in
''' a new tab.
''' </summary>
Public Class SearchHistory
    Private Sub SearchHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A text searched more than once is listed once.
        ListBox1.Items.AddRange(My.Settings.SearchHistory.Cast(Of String)().Distinct().ToArray())
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, ListBox1.DoubleClick
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        ' Same rule as the search bar of a normal tab.
        If My.Settings.searchengine = "MultiSearch" Then
            MsgBox("FireWeb Multi Search Only works with Lightning Mode.")
            Exit Sub
        End If
        Dim brw As New frmBrowser()
        Form1.TabControl1.TabPages.Add(brw)
        For Each entry In My.Settings.tabcount
            If Form1.TabControl1.TabPages.Count = entry Then
                Form1.Addtab.Location = New Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)
            End If
        Next
        brw.FireWebBrowser.Navigate(My.Settings.searchengine & System.Uri.EscapeDataString(ListBox1.SelectedItem))
    End Sub
End Class
