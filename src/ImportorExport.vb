Imports System.IO
Imports System.IO.Compression

''' <summary>
''' Exports the User Data folder to one .zip file and imports such a file back over it.
''' </summary>
Public Class ImportorExport
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Directory.CreateDirectory(Application.StartupPath & "\User Data")
        ' The dialog has already asked before replacing a file; CreateFromDirectory will not.
        If File.Exists(SaveFileDialog1.FileName) Then File.Delete(SaveFileDialog1.FileName)
        ZipFile.CreateFromDirectory(Application.StartupPath & "\User Data", SaveFileDialog1.FileName)
        MsgBox("Your data has been exported.")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Using archive As ZipArchive = ZipFile.OpenRead(OpenFileDialog1.FileName)
            For Each entry As ZipArchiveEntry In archive.Entries
                Dim target As String = Path.Combine(Application.StartupPath & "\User Data", entry.FullName)
                If entry.Name = "" Then
                    Directory.CreateDirectory(target)
                Else
                    Directory.CreateDirectory(Path.GetDirectoryName(target))
                    entry.ExtractToFile(target, True)
                End If
            Next
        End Using
        MsgBox("Your data has been imported.")
    End Sub
End Class
