Imports System.ComponentModel
Imports System.Net

Public Class frmDownload
    ' AddDownload fills Label3 with the address and Label15 with the target path, then clicks
    ' Button1.
    Private WithEvents client As WebClient

    ''' <summary>
    ''' Runs one download at a time: Button1 stays disabled until DownloadFileCompleted turns it
    ''' back on. A new WebClient is made for each start so that its events reach the handlers below
    ''' through WithEvents. If starting throws, for example because Label3 holds a bad address, the
    ''' message shows in Label4 and the button is enabled again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button1.Enabled = False
        ProgressBar1.Value = 0
        client = New WebClient
        Try
            client.DownloadFileAsync(New Uri(Label3.Text), Label15.Text)
            Label4.Text = "Connecting..."
        Catch ex As Exception
            Label4.Text = ex.Message
            Button1.Enabled = True
        End Try
    End Sub

    Private Sub client_DownloadProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs) Handles client.DownloadProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
        Label4.Text = "Downloading... " & e.BytesReceived & " bytes"
    End Sub

    ''' <summary>
    ''' Raised after success, error and cancel alike. Only a success records the address and path in
    ''' the settings, and every outcome turns Button1 back on.
    ''' </summary>
    Private Sub client_DownloadFileCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs) Handles client.DownloadFileCompleted
        If e.Cancelled Then
            Label4.Text = "Cancelled."
        ElseIf e.Error IsNot Nothing Then
            Label4.Text = e.Error.Message
        Else
            ProgressBar1.Value = 100
            Label4.Text = "Completed."
            ' Downloads and DLsaved are parallel lists: the address and where it was saved.
            My.Settings.Downloads.Add(Label3.Text)
            My.Settings.DLsaved.Add(Label15.Text)
        End If
        Button1.Enabled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' While a download runs, this cancels it, and the completion handler then shows
        ' "Cancelled."; with none running, it closes the window.
        If client IsNot Nothing AndAlso client.IsBusy Then
            client.CancelAsync()
        Else
            Me.Close()
        End If
    End Sub
End Class
