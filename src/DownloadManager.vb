Public Class DownloadManager
    ' Form1 fills ListBox1 with the page's image sources and ListBox2 with its link targets.
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick, ListBox2.DoubleClick
        If sender.SelectedItem IsNot Nothing Then
            Dim Download As New AddDownload
            Download.ComboBox1.Text = sender.SelectedItem.ToString
            Download.Show()
        End If
    End Sub
End Class
