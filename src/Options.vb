''' <summary>
''' Copies six user settings into the form's controls on load and writes them back, then saves the
''' settings, only when Button1 is pressed; Button2 closes without writing, so any changes are
''' dropped.
''' </summary>
Public Class Options
    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Homepage.Text = My.Settings.Homepage
        searchengine.Text = My.Settings.searchengine
        HomeStart.Checked = My.Settings.HomeStart
        OpenLightningStartup.Checked = My.Settings.OpenLightningStartup
        PopupBlocker.Checked = My.Settings.PopupBlocker
        EnableFireWebSecure.Checked = My.Settings.EnableFireWebSecure
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.Homepage = Homepage.Text
        My.Settings.searchengine = searchengine.Text
        My.Settings.HomeStart = HomeStart.Checked
        My.Settings.OpenLightningStartup = OpenLightningStartup.Checked
        My.Settings.PopupBlocker = PopupBlocker.Checked
        My.Settings.EnableFireWebSecure = EnableFireWebSecure.Checked
        ' Save persists the settings; without it the new values would last only for this run.
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
