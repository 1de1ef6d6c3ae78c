Public Class UserInfo
    Private Sub UserInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Usernames, Passwords and UPSAVAEDLINK are parallel lists: item i of each belongs to one
        ' saved login.
        For i As Integer = 0 To My.Settings.Usernames.Count - 1
            Dim lvt As ListViewItem = ListView1.Items.Add(My.Settings.Usernames(i))
            lvt.SubItems.Add(If(i < My.Settings.Passwords.Count, My.Settings.Passwords(i), ""))
            lvt.SubItems.Add(If(i < My.Settings.UPSAVAEDLINK.Count, My.Settings.UPSAVAEDLINK(i), ""))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
