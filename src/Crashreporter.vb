Imports System.IO

''' <summary>
''' Crash and bug report. TextBox1 holds the user's words and TextBox2 the exception. There is no
''' server to send to, so Save writes the report to a file under User Data\Crash Reports.
''' </summary>
Public Class Crashreporter
    Public Sub CrashReport(ByVal ex As Exception)
        TextBox2.Text = ex.GetType().FullName & vbCrLf & ex.Message & vbCrLf & ex.StackTrace
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Directory.CreateDirectory(Application.StartupPath & "\User Data\Crash Reports\")
        File.WriteAllText(Application.StartupPath & "\User Data\Crash Reports\Report " & Now.ToString("yyyy-MM-dd HH-mm-ss") & ".txt", TextBox1.Text & vbCrLf & vbCrLf & TextBox2.Text)
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
