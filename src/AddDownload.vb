''' <summary>
''' Gathers an address and a save path, and lets the user browse for the path through a save dialog
''' that starts from the current name. Starting opens a new download window, copies both values into
''' its labels, triggers its Button1 click, then closes this form.
''' </summary>
Public Class AddDownload


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        save = New SaveFileDialog
        save.Title = "FireWeb Downloader"
        save.Filter = "All Files|*.*"
        save.FileName = ComboBox2.Text
        If save.ShowDialog = Windows.Forms.DialogResult.OK Then
            ComboBox2.Text = save.FileName
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frmDown As New frmDownload
        frmDown.Show()
        frmDown.Label3.Text = ComboBox1.Text
        frmDown.Label15.Text = ComboBox2.Text
        frmDown.Button1.PerformClick()
        Me.Close()
    End Sub
End Class
