''' <summary>
''' Shows the running version. There is no update server, so nothing is asked.
''' </summary>
Public Class CheckForUpdates
    Private Sub CheckForUpdates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "You are running FireWeb version " & Application.ProductVersion & "."
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
