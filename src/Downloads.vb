Public Class Downloads
    Private Sub Downloads_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' frmDownload records each finished download: its address in Downloads and the path it was
        ' saved to at the same index in DLsaved.
        For i As Integer = 0 To My.Settings.Downloads.Count - 1
            Dim lvt As ListViewItem = ListView1.Items.Add(My.Settings.Downloads(i))
            lvt.SubItems.Add(If(i < My.Settings.DLsaved.Count, My.Settings.DLsaved(i), ""))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
