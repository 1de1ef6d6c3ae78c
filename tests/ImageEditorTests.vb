Imports System.Drawing.Imaging

''' <summary>The image editor opens a picture or a Lightning tab's capture, rotates, saves in each format and copies.</summary>
Public Class ImageEditorTests

    ''' <summary>Types the path into the next open or save dialog and presses its Open/Save button.</summary>
    Private Shared Sub Choose(file As String)
        ' An open or save dialog blocks in its own modal loop. This UI-thread timer keeps ticking
        ' inside that loop every 50 ms, so Choose has to be called before the click that opens the
        ' dialog.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' The first modal open form is taken as the dialog. Ticks that
                                   ' come before it appears just return.
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Exit Sub
                                   ' The timer is disposed as soon as a dialog is found, so each
                                   ' Choose fills exactly one dialog.
                                   timer.Dispose()
                                   ' The editable combo box (DropDown style) is the file name box,
                                   ' and the AcceptButton is the Open/Save button.
                                   dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                   CType(dialog.AcceptButton, Button).PerformClick()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Reads the pixels row by row. Index i maps to x = i Mod width and y = i \ width, so in a
    ''' 30×20 picture index 31 is (1, 1). Equal arrays therefore mean the same pixels in the same
    ''' layout.
    ''' </summary>
    Private Shared Function Pixels(image As Image) As Color()
        Dim bitmap As New Bitmap(image)
        Return Enumerable.Range(0, bitmap.Width * bitmap.Height).Select(Function(i) bitmap.GetPixel(i Mod bitmap.Width, i \ bitmap.Width)).ToArray()
    End Function

    <Fact>
    Public Sub CaptureOfALightningTabRotatesAndCopies()
        Using pages As New Pages
            pages("j17.html") = "<html><head><title>J17 Page</title></head><body><h1>Picture this</h1><p>and this</p></body></html>"
            Ui.Run(Sub()
                       Dim tab = LightningTests.OpenLightning(pages.Root & "j17.html")
                       Dim editor As ImageEditor = Nothing
                       Try
                           tab.CaptureVisibleRegionToolStripMenuItem.PerformClick()
                           editor = Application.OpenForms.OfType(Of ImageEditor)().Last()
                           ' A capture of the visible region should have exactly the size of the
                           ' browser control.
                           Assert.Equal(tab.GeckoWebBrowser1.Size, editor.PictureBox1.Image.Size)
                           editor.Close()
                           tab.CaptureWholePageToolStripMenuItem.PerformClick()
                           editor = Application.OpenForms.OfType(Of ImageEditor)().Last()
                           Dim body = tab.GeckoWebBrowser1.Document.Body
                           Dim picture As Image = editor.PictureBox1.Image
                           ' A whole-page capture should match the body's offset width and height.
                           Assert.Equal(New Size(body.OffsetWidth, body.OffsetHeight), picture.Size)
                           Dim first = Pixels(picture)
                           editor.RotateRightToolStripMenuItem.PerformClick()
                           ' After rotating right, the same Image object has its width and height
                           ' swapped. The rotation therefore works in place on the picture held
                           ' here.
                           Assert.Equal(New Size(body.OffsetHeight, body.OffsetWidth), picture.Size)
                           editor.RotateLeftToolStripMenuItem.PerformClick()
                           ' Rotating right and then left must give back the original pixels
                           ' exactly.
                           Assert.Equal(first, Pixels(picture))
                           ' Mono's clipboard says it holds an image, but does not give it back.
                           Clipboard.SetText("no picture")
                           ' The clipboard is seeded with text first, so ContainsImage shows that
                           ' the copy replaced it.
                           editor.CopyImageToolStripMenuItem.PerformClick()
                           Assert.True(Clipboard.ContainsImage())
                           ' A capture has no location to copy; the picture stays on the clipboard.
                           editor.CopyImageLocationToolStripMenuItem.PerformClick()
                           Assert.True(Clipboard.ContainsImage())
                       Finally
                           ' editor is still Nothing if the first capture failed before it was
                           ' assigned.
                           If editor IsNot Nothing Then editor.Close()
                           tab.Close()
                       End Try
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ToolsImageEditorOpensAPictureAndSavesItInEachFormat()
        ' The source is a 30×20 PNG with one red pixel at (1, 1), placed in a temp folder that
        ' CreateDirectory reuses if it already exists.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "j17")
        Directory.CreateDirectory(folder)
        Dim source As String = Path.Combine(folder, "source.png")
        Using picture As New Bitmap(30, 20)
            picture.SetPixel(1, 1, Color.Red)
            picture.Save(source, ImageFormat.Png)
        End Using
        Ui.Run(Sub()
                   Program.Window().FireWebImageEditorToolStripMenuItem.PerformClick()
                   Dim editor As ImageEditor = Program.Forms.ImageEditor
                   Try
                       ' Choose is armed before the Open button is clicked, since the dialog
                       ' blocks until it is answered.
                       Choose(source)
                       editor.ToolStripButton2.PerformClick()
                       ' The picture loads in the background; the throbber shows meanwhile.
                       Assert.True(Ui.WaitFor(Function() editor.PictureBox1.Image.Size = New Size(30, 20)))
                       editor.CopyImageLocationToolStripMenuItem.PerformClick()
                       ' For a picture opened from a file, the copied location is its path.
                       Assert.Equal(source, Clipboard.GetText())
                       ' There are eleven save commands. Each output is named after its item with
                       ' an ".out" extension, so the item, not the extension, decides the format.
                       Dim saves = {editor.ToolStripButton1, editor.JPGToolStripMenuItem, editor.GIFToolStripMenuItem, editor.BMPToolStripMenuItem, editor.IconToolStripMenuItem, editor.WmfToolStripMenuItem,
                                    editor.TiffToolStripMenuItem, editor.PngToolStripMenuItem, editor.EmfToolStripMenuItem, editor.ExifToolStripMenuItem, editor.MemoryBMPToolStripMenuItem}
                       For Each item As ToolStripItem In saves
                           Dim saved As String = Path.Combine(folder, item.Name & ".out")
                           Choose(saved)
                           item.PerformClick()
                           ' The Using block releases the file after it has been read back, so the
                           ' folder can be deleted afterwards.
                           Using written As Image = Image.FromFile(saved)
                               Assert.Equal(New Size(30, 20), written.Size)
                           End Using
                           ' The icon output is also checked by its first four bytes, as a test of
                           ' its file format beyond the decoded size.
                           If item Is editor.IconToolStripMenuItem Then Assert.Equal(New Byte() {0, 0, 1, 0}, File.ReadAllBytes(saved).Take(4))
                       Next
                   Finally
                       editor.Close()
                   End Try
               End Sub)
        ' The folder and every saved output are deleted after Ui.Run returns.
        Directory.Delete(folder, True)
    End Sub
End Class
