Imports System.IO.Compression
Imports System.Text
Imports UglyToad.PdfPig.Writer

''' <summary>NoteBook, QuickFill, PDF Viewer, Audio Player, Torrent Downloader, Manage Add-ons and
''' Import/Export Data each do the work their names say.</summary>
Public Class ToolWindowTests

    ' Answers the next file dialog with the file given, as a user types a name and presses Open or
    ' Save; the message box that may follow is answered OK.
    Private Shared Sub Choose(file As String, Optional thenOK As Boolean = False)
        ' This is a Forms timer, so its ticks run on the UI thread inside the modal loop of the
        ' dialog that the next PerformClick opens. That is why Choose is called before the click,
        ' which blocks until the dialog closes.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' The first modal form found is taken as the file dialog. Until
                                   ' one exists, each tick returns and polling goes on every 50
                                   ' ms.
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Exit Sub
                                   ' The timer is stopped at once so later ticks do not answer the
                                   ' same dialog again.
                                   timer.Stop()
                                   ' Answer is armed before the dialog closes, so its own timer
                                   ' catches the message box shown after the save or open step.
                                   If thenOK Then Ui.Answer(DialogResult.OK)
                                   ' The editable drop-down combo box is the file name field.
                                   ' Typing a full path there picks the file.
                                   dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                   ' Either caption is accepted, so one helper serves both open
                                   ' and save dialogs.
                                   dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                               End Sub
        timer.Start()
    End Sub

    Private Shared Function TempFile(name As String) As String
        ' The 32-hex-digit GUID prefix keeps repeated or parallel runs from sharing a file, while
        ' the suffix keeps the name and extension the tool sees.
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & "-" & name)
    End Function

    <Fact>
    Public Sub NoteBookSavesTextAndOpensItAgain()
        ' The name is fixed here, so the same path can be chosen for both the save and the open.
        Dim file As String = TempFile("j23.txt")
        Ui.Run(Sub()
                   Program.Window().FireWebNoteBookToolStripMenuItem.PerformClick()
                   Dim notebook As NoteBook = Program.Forms.NoteBook
                   notebook.TextBox1.Text = "J23 notes"
                   Choose(file)
                   notebook.SaveToolStripMenuItem.PerformClick()
                   ' The saved file must hold exactly the box text, with nothing added.
                   Assert.Equal("J23 notes", IO.File.ReadAllText(file))
                   ' The box is cleared first to prove that the text shown after opening came from
                   ' the file.
                   notebook.TextBox1.Clear()
                   Choose(file)
                   notebook.OpenToolStripMenuItem.PerformClick()
                   Assert.Equal("J23 notes", notebook.TextBox1.Text)
                   notebook.Close()
               End Sub)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub QuickFillKeepsATextAndCopiesIt()
        Ui.Run(Sub()
                   Program.Window().QuickFillToolStripMenuItem.PerformClick()
                   Dim quick As QuickFill = Program.Forms.QuickFill
                   Try
                       quick.TextBox1.Text = "J23 fill"
                       ' Button1 stores the typed text in the QuickFill settings list. Button3
                       ' then copies the selected list item to the clipboard.
                       quick.Button1.PerformClick()
                       Assert.Contains("J23 fill", Program.Settings.QuickFill.Cast(Of String)())
                       quick.ListBox1.SelectedItem = "J23 fill"
                       quick.Button3.PerformClick()
                       Assert.Equal("J23 fill", Clipboard.GetText())
                       quick.Close()
                   Finally
                       ' The entry is removed in Finally so the saved settings list does not keep
                       ' it after the test.
                       Program.Settings.QuickFill.Remove("J23 fill")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub PdfViewerShowsThePagesText()
        Dim file As String = TempFile("j23.pdf")
        ' PdfPig builds a one-page A4 PDF holding a single Helvetica line, so the viewer's text
        ' box can be checked for that line.
        Dim builder As New PdfDocumentBuilder()
        Dim font = builder.AddStandard14Font(UglyToad.PdfPig.Fonts.Standard14Fonts.Standard14Font.Helvetica)
        builder.AddPage(UglyToad.PdfPig.Content.PageSize.A4).AddText("J23 page text", 12, New UglyToad.PdfPig.Core.PdfPoint(25, 700), font)
        IO.File.WriteAllBytes(file, builder.Build())
        Ui.Run(Sub()
                   Program.Window().FireWebPDFViewerToolStripMenuItem.PerformClick()
                   ' Last() takes the most recently opened viewer, in case earlier ones are still
                   ' open.
                   Dim viewer As PDFViewer = Application.OpenForms.OfType(Of PDFViewer)().Last()
                   Choose(file)
                   viewer.Button1.PerformClick()
                   Assert.Contains("J23 page text", viewer.RichTextBox1.Text)
                   viewer.Close()
               End Sub)
        IO.File.Delete(file)
    End Sub

    ' A tenth of a second of 8-bit mono silence.
    <Fact>
    Public Sub AudioPlayerPlaysAWaveFile()
        Dim file As String = TempFile("j23.wav")
        Using writer As New BinaryWriter(IO.File.Create(file))
            writer.Write(Encoding.ASCII.GetBytes("RIFF"))
            ' The RIFF size counts everything after this field: 4 bytes of "WAVE", 8 of fmt
            ' header, 16 of fmt body and 8 of data header make 36, plus 800 data bytes.
            writer.Write(36 + 800)
            writer.Write(Encoding.ASCII.GetBytes("WAVEfmt "))
            ' The fmt chunk is 16 bytes: PCM format 1, one channel, 8000 samples a second, 8000
            ' bytes a second, block align 1 and 8 bits a sample.
            writer.Write(16) : writer.Write(CShort(1)) : writer.Write(CShort(1)) : writer.Write(8000) : writer.Write(8000) : writer.Write(CShort(1)) : writer.Write(CShort(8))
            writer.Write(Encoding.ASCII.GetBytes("data"))
            writer.Write(800)
            ' At 8000 samples a second, 800 samples last 0.1 s. The value 128 is the midpoint of
            ' unsigned 8-bit PCM, which is silence.
            writer.Write(Enumerable.Repeat(CByte(128), 800).ToArray())
        End Using
        Ui.Run(Sub()
                   Program.Window().FireWebAudioPlayerToolStripMenuItem.PerformClick()
                   Dim player As FireWebAudioPlayer = Application.OpenForms.OfType(Of FireWebAudioPlayer)().Last()
                   Choose(file)
                   ' Button1 loads the chosen file, Button2 plays it and Button3 stops it. The
                   ' label text after each step shows which step ran.
                   player.Button1.PerformClick()
                   player.Button2.PerformClick()
                   Assert.Equal("Playing " & Path.GetFileName(file), player.Label1.Text)
                   player.Button3.PerformClick()
                   Assert.Equal("Stopped.", player.Label1.Text)
                   player.Close()
               End Sub)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub TorrentDownloaderShowsTheTorrentsNameTrackerAndFiles()
        Dim file As String = TempFile("j23.torrent")
        ' This is a bencoded string: length, colon, then the text, so "info" becomes "4:info".
        Dim text As Func(Of String, String) = Function(s) s.Length & ":" & s
        ' This writes a bencoded dictionary whose announce is the loopback tracker and whose info
        ' dictionary describes one file, j23.txt, of length 5 (i5e is the integer 5). Each e
        ' closes a dictionary.
        IO.File.WriteAllText(file, "d" & text("announce") & text("http://127.0.0.1/announce") & text("info") & "d" & text("length") & "i5e" & text("name") & text("j23.txt") & "ee")
        Ui.Run(Sub()
                   Program.Window().FireWebTorrentDownloaderToolStripMenuItem.PerformClick()
                   Dim torrent As FireWebTorrentDownloader = Application.OpenForms.OfType(Of FireWebTorrentDownloader)().Last()
                   Choose(file)
                   torrent.Button1.PerformClick()
                   ' Label2 must show the name from the info dictionary and Label4 the announce
                   ' address.
                   Assert.Equal({"j23.txt", "http://127.0.0.1/announce"}, {torrent.Label2.Text, torrent.Label4.Text})
                   ' The files list joins the name and length, so length 5 becomes "j23.txt (5
                   ' bytes)".
                   Assert.Equal({"j23.txt (5 bytes)"}, torrent.ListBox1.Items.Cast(Of String)())
                   torrent.Close()
               End Sub)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub ManageAddonsSaysNoneAreInstalled()
        Ui.Run(Sub()
                   Program.Window().ManageAddonsToolStripMenuItem1.PerformClick()
                   Dim addons As ManageAddons = Program.Forms.ManageAddons
                   ' Visibility is checked before and after Button1 to show that the button hides
                   ' the window.
                   Assert.True(addons.Visible)
                   Assert.Equal("No add-ons are installed.", addons.Label1.Text)
                   addons.Button1.PerformClick()
                   Assert.False(addons.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ImportExportWritesTheUserDataToAZipAndReadsOneBack()
        Dim exported As String = TempFile("j23-export.zip")
        Dim imported As String = TempFile("j23-import.zip")
        ' This is the program's user data folder beside the executable, where the import is
        ' expected to unpack the zip entries.
        Dim userData As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "User Data")
        Using archive As ZipArchive = ZipFile.Open(imported, ZipArchiveMode.Create)
            ' The entry sits in its own folder, so one file checks the import and one recursive
            ' delete removes it.
            Using writer As New StreamWriter(archive.CreateEntry("J23 Import/marker.txt").Open())
                writer.Write("J23 imported")
            End Using
        End Using
        Ui.Run(Sub()
                   Program.Window().ImportExportDataToolStripMenuItem.PerformClick()
                   Dim window As ImportorExport = Program.Forms.ImportorExport
                   ' Passing True answers the message box that follows the export with OK.
                   Choose(exported, True)
                   window.Button1.PerformClick()
                   Using archive As ZipArchive = ZipFile.OpenRead(exported)
                       ' Any entry whose path starts with History shows that the history data was
                       ' included in the export.
                       Assert.Contains(archive.Entries, Function(e) e.FullName.StartsWith("History"))
                   End Using
                   Choose(imported, True)
                   window.Button2.PerformClick()
                   ' The zip entry J23 Import/marker.txt must appear under User Data with the same
                   ' relative path and the same text.
                   Assert.Equal("J23 imported", IO.File.ReadAllText(Path.Combine(userData, "J23 Import", "marker.txt")))
                   window.Close()
               End Sub)
        ' The recursive delete removes the imported folder so User Data is left as it was before
        ' the test.
        Directory.Delete(Path.Combine(userData, "J23 Import"), True)
        IO.File.Delete(exported)
        IO.File.Delete(imported)
    End Sub
End Class
