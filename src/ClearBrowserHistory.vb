''' <summary>
''' Clears whichever kinds of stored browser data the user has ticked. Button1 checks each box on
''' its own, so any mix can be cleared at once. It deletes history and bookmark files from folders
''' under the startup path and empties lists in My.Settings. Button2 only closes the form.
''' </summary>
Public Class ClearBrowserHistory
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ClearHistory.Checked = True Then
            ' Kill throws when no .fwh file matches, so it runs only when Dir finds one.
            If Dir(Application.StartupPath + "\User Data\History\*.fwh") <> "" Then Kill(Application.StartupPath + "\User Data\History\*.fwh")
        End If
        If ClearSearchHistory.Checked = True Then
            My.Settings.SearchHistory.Clear()
        End If
        If ClearBookmarks.Checked = True Then
            ' The same empty-folder rule applies to bookmarks.
            If Dir(Application.StartupPath + "\User Data\Bookmarks\*.fwbook") <> "" Then Kill(Application.StartupPath + "\User Data\Bookmarks\*.fwbook")
            ' Both bookmark lists are emptied together, so neither keeps entries the other has
            ' lost.
            My.Settings.BmURL.Clear()
            My.Settings.BmTitle.Clear()
        End If
        If ClearDownloads.Checked = True Then
            My.Settings.Downloads.Clear()
            My.Settings.DLsaved.Clear()
        End If
        If ClearUserInfo.Checked = True Then
            ' User names, passwords and the saved links are emptied as one group.
            My.Settings.Usernames.Clear()
            My.Settings.Passwords.Clear()
            My.Settings.UPSAVAEDLINK.Clear()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing undoes nothing, because Button1 clears the data as soon as it is clicked.
        Me.Close()
    End Sub
End Class
