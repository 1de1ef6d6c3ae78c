''' <summary>
''' Lists the pages of the last session (My.Settings.LastSession, filled when Form1 closes) and
''' opens each of them in a new tab.
''' </summary>
Public Class RestoreLastSession
    Private Sub RestoreLastSession_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each page As String In My.Settings.LastSession
            ListBox1.Items.Add(page)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For Each page As String In ListBox1.Items
            Dim brw As New frmBrowser()
            Form1.TabControl1.TabPages.Add(brw)
            For Each entry In My.Settings.tabcount
                If Form1.TabControl1.TabPages.Count = entry Then
                    Form1.Addtab.Location = New Point(Form1.Addtab.Location.X + 200, Form1.Addtab.Location.Y + 0)
                End If
            Next
            brw.FireWebBrowser.Navigate(page)
        Next
        Me.Close()
    End Sub
End Class
