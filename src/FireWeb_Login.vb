Public Class FireWeb_Login
    ' The window to show once the FireWeb Secure username and password are right. Callers set it
    ' after Show, before the user presses OK.
    Public openform As Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Username.Text = My.Settings.SecureUsername And Password.Text = Unprotect(My.Settings.SecurePassword) Then
            openform.Show()
            Me.Close()
        Else
            MessageBox.Show("Wrong username or password.", "FireWeb Secure", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
