''' <summary>
''' Edits the Blocklist setting through ListBox1, which mirrors it entry for entry: loading copies
''' the entries in order, adding appends non-empty text to both lists, and removing deletes the
''' selected index from both, so the two must keep the same order.
''' </summary>
Public Class Blocklist
    Private Sub Blocklist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each s As String In My.Settings.Blocklist
            ListBox1.Items.Add(s)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The browsers block an address only when it equals an entry exactly.
        If TextBox1.Text <> "" Then
            ' Repeated text is added again, since nothing checks for duplicates.
            My.Settings.Blocklist.Add(TextBox1.Text)
            ListBox1.Items.Add(TextBox1.Text)
            TextBox1.Clear()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ListBox1.SelectedIndex >= 0 Then
            My.Settings.Blocklist.RemoveAt(ListBox1.SelectedIndex)
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
