''' <summary>
''' Keeps saved text snippets in My.Settings.QuickFill, mirrored item by item in ListBox1, and
''' copies a chosen one to the Clipboard.
''' </summary>
Public Class QuickFill
    Private Sub QuickFill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each s As String In My.Settings.QuickFill
            ListBox1.Items.Add(s)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text <> "" Then
            ' The setting and the list box are appended together so their indexes stay aligned;
            ' empty text is never added.
            My.Settings.QuickFill.Add(TextBox1.Text)
            ListBox1.Items.Add(TextBox1.Text)
            TextBox1.Clear()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ListBox1.SelectedIndex >= 0 Then
            ' The settings item is removed first: once the list box item is removed, SelectedIndex
            ' no longer names it.
            My.Settings.QuickFill.RemoveAt(ListBox1.SelectedIndex)
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, ListBox1.DoubleClick
        ' The chosen text goes to the Clipboard, ready to paste into a web form.
        If ListBox1.SelectedIndex >= 0 Then
            Clipboard.SetText(ListBox1.SelectedItem.ToString)
            Label1.Text = "Copied. Paste it into the web form."
        End If
    End Sub
End Class
