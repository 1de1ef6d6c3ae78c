' Open reads the whole chosen file into TextBox1, and Save writes all of TextBox1 back to one
' file.
Imports System.IO

''' <summary>
''' FireWeb NoteBook: a plain text notebook that opens and saves text files.
''' </summary>
Public Class NoteBook
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = File.ReadAllText(OpenFileDialog1.FileName)
            ' Primes the save dialog with the opened file's path, so Save offers to write back to
            ' that same file.
            SaveFileDialog1.FileName = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            File.WriteAllText(SaveFileDialog1.FileName, TextBox1.Text)
        End If
    End Sub
End Class
