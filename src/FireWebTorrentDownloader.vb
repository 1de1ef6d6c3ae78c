' Stand-in for a torrent downloader: a torrent client would outgrow all its callers, so this window
' only opens a .torrent file and shows its name, files and tracker. It downloads nothing.
Imports System.Text

Public Class FireWebTorrentDownloader
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim open As New OpenFileDialog
        open.Title = "FireWeb Torrent Downloader"
        open.Filter = "Torrent Files|*.torrent|All Files|*.*"
        If open.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim torrent As Dictionary(Of String, Object) = ReadValue(System.IO.File.ReadAllBytes(open.FileName), 0)
                Dim info As Dictionary(Of String, Object) = torrent("info")
                Label2.Text = Utf8Text(info("name"))
                Label4.Text = If(torrent.ContainsKey("announce"), Utf8Text(torrent("announce")), "")
                ListBox1.Items.Clear()
                If info.ContainsKey("files") Then
                    ' A torrent of several files lists each with its path parts and length.
                    For Each file As Dictionary(Of String, Object) In info("files")
                        Dim parts As New List(Of String)
                        For Each part In file("path")
                            parts.Add(Utf8Text(part))
                        Next
                        ListBox1.Items.Add(String.Join("/", parts) & " (" & file("length") & " bytes)")
                    Next
                Else
                    ListBox1.Items.Add(Utf8Text(info("name")) & " (" & info("length") & " bytes)")
                End If
            Catch ex As Exception
                MessageBox.Show("This torrent file could not be read: " & ex.Message, "FireWeb Torrent Downloader")
            End Try
        End If
    End Sub

    Private Function Utf8Text(ByVal value As Byte()) As String
        Return Encoding.UTF8.GetString(value)
    End Function

    ' Reads one bencoded value at pos and moves pos past it: i<number>e is a Long,
    ' <length>:<bytes> a Byte(), l...e a List(Of Object) and d...e a Dictionary(Of String, Object).
    Private Function ReadValue(ByVal data As Byte(), ByRef pos As Integer) As Object
        Select Case ChrW(data(pos))
            Case "i"c
                Dim ending As Integer = Array.IndexOf(data, CByte(AscW("e"c)), pos)
                Dim number As Long = Long.Parse(Encoding.ASCII.GetString(data, pos + 1, ending - pos - 1))
                pos = ending + 1
                Return number
            Case "l"c
                Dim list As New List(Of Object)
                pos += 1
                While data(pos) <> AscW("e"c)
                    list.Add(ReadValue(data, pos))
                End While
                pos += 1
                Return list
            Case "d"c
                Dim dict As New Dictionary(Of String, Object)
                pos += 1
                While data(pos) <> AscW("e"c)
                    Dim key As String = Utf8Text(ReadValue(data, pos))
                    dict(key) = ReadValue(data, pos)
                End While
                pos += 1
                Return dict
            Case Else
                Dim colon As Integer = Array.IndexOf(data, CByte(AscW(":"c)), pos)
                Dim length As Integer = Integer.Parse(Encoding.ASCII.GetString(data, pos, colon - pos))
                Dim bytes(length - 1) As Byte
                Array.Copy(data, colon + 1, bytes, 0, length)
                pos = colon + 1 + length
                Return bytes
        End Select
    End Function
End Class
