''' <summary>
''' Lets the user choose a wave file, play it and stop it through one SoundPlayer held in player,
''' which the buttons and the close handler share.
''' </summary>
Public Class FireWebAudioPlayer
    ' Plays wave files with the framework's SoundPlayer.
    Private player As System.Media.SoundPlayer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim open As New OpenFileDialog
        open.Title = "FireWeb Audio Player"
        open.Filter = "Wave Files|*.wav|All Files|*.*"
        If open.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The old sound is stopped before the field is replaced, because afterwards nothing
            ' would reach it.
            If player IsNot Nothing Then player.Stop()
            player = New System.Media.SoundPlayer(open.FileName)
            Label1.Text = System.IO.Path.GetFileName(open.FileName)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If player Is Nothing Then Exit Sub
        Try
            ' Load reads the file synchronously, so a missing or invalid wave file fails here and
            ' its message goes to the label.
            player.Load()
            player.Play()
            Label1.Text = "Playing " & System.IO.Path.GetFileName(player.SoundLocation)
        Catch ex As Exception
            Label1.Text = "Cannot play: " & ex.Message
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If player Is Nothing Then Exit Sub
        player.Stop()
        Label1.Text = "Stopped."
    End Sub

    Private Sub FireWebAudioPlayer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stops playback so the sound ends with the window.
        If player IsNot Nothing Then player.Stop()
    End Sub
End Class
