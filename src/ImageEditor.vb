' Provides the event handlers of an image editor form: one picture box holds the picture, and each
' handler acts on its Image. The open button loads a file into the box by path. The rotate and
' flip items change that image in place. The save items each ask for a file name and write the
' current image in one format. The copy items put the image or its path on the clipboard. Every
' handler except open expects a picture to be loaded first, because each one reads
' PictureBox1.Image.
Imports System.Drawing.Imaging


Public Class ImageEditor
  ''' <summary>
  ''' This toolbar button writes a GIF, exactly as the GIF menu item does.
  ''' </summary>
  Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
    Dim SFD As New SaveFileDialog
    SFD.Filter = "GIF Images|*.GIF"
    ' The file is written only when the dialog returns OK, so cancelling writes nothing.
    If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
      PictureBox1.Image.Save(SFD.FileName, ImageFormat.Gif)
    End If
  End Sub
  ''' <summary>
  ''' Rotating 270 degrees clockwise is a quarter turn to the left. A 200 by 100 picture becomes 100
  ''' by 200.
  ''' </summary>
  Private Sub RotateLeftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RotateLeftToolStripMenuItem.Click
    PictureBox1.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
    ' RotateFlip changes the bitmap in place and does not tell the box, so the box is repainted
    ' here to show the change.
    PictureBox1.Refresh()
  End Sub
  Private Sub RotateRightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RotateRightToolStripMenuItem.Click
    PictureBox1.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
    PictureBox1.Refresh()
  End Sub
  Private Sub FlipHorizontallyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlipHorizontallyToolStripMenuItem.Click
    PictureBox1.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
    PictureBox1.Refresh()
  End Sub
  Private Sub FlipVerticallyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlipVerticallyToolStripMenuItem.Click
    ' Turning the picture 180 degrees and then mirroring it left to right gives the same result as
    ' mirroring it top to bottom.
    PictureBox1.Image.RotateFlip(RotateFlipType.Rotate180FlipX)
    PictureBox1.Refresh()
  End Sub
  Private Sub JPGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JPGToolStripMenuItem.Click
    Dim SFD As New SaveFileDialog
    SFD.Filter = "JPEG Images|*.jpg"
    If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
      PictureBox1.Image.Save(SFD.FileName, ImageFormat.Jpeg)
    End If
  End Sub
  Private Sub GIFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GIFToolStripMenuItem.Click
    Dim SFD As New SaveFileDialog
    SFD.Filter = "GIF Images|*.gif"
    If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
      PictureBox1.Image.Save(SFD.FileName, ImageFormat.Gif)
    End If
  End Sub
  Private Sub BMPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BMPToolStripMenuItem.Click
    Dim SFD As New SaveFileDialog
    SFD.Filter = "BMP Images|*.bmp"
    If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
      PictureBox1.Image.Save(SFD.FileName, ImageFormat.Bmp)
    End If
  End Sub
  Private Sub IconToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconToolStripMenuItem.Click
    Dim SFD As New SaveFileDialog
    SFD.Filter = "Icons|*.ico"
    If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
      ' There is no icon encoder, so the picture is written as an icon made from it.
      Using picture As New Bitmap(PictureBox1.Image), file As New IO.FileStream(SFD.FileName, IO.FileMode.Create)
        ' The icon is made from a handle taken from a copy of the current picture. The Using block
        ' closes both the copy and the file stream, even if saving fails.
        Icon.FromHandle(picture.GetHicon()).Save(file)
      End Using
    End If
  End Sub
  Private Sub WmfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WmfToolStripMenuItem.Click
    Dim SFD As New SaveFileDialog
    SFD.Filter = "WMF Images|*.wmf"
    If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
      PictureBox1.Image.Save(SFD.FileName, ImageFormat.Wmf)
    End If
  End Sub
  Private Sub TiffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiffToolStripMenuItem.Click
    Dim SFD As New SaveFileDialog
    SFD.Filter = "TIFF Images|*.tiff"
    If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
      PictureBox1.Image.Save(SFD.FileName, ImageFormat.Tiff)
    End If
  End Sub
  Private Sub PngToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PngToolStripMenuItem.Click
    Dim SFD As New SaveFileDialog
    SFD.Filter = "PNG Images|*.png"
    If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
      PictureBox1.Image.Save(SFD.FileName, ImageFormat.Png)
    End If
  End Sub
  Private Sub EmfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmfToolStripMenuItem.Click
    Dim SFD As New SaveFileDialog
    SFD.Filter = "Emf Images|*.emf"
    If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
      PictureBox1.Image.Save(SFD.FileName, ImageFormat.Emf)
    End If
  End Sub
  Private Sub ExifToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExifToolStripMenuItem.Click
    Dim SFD As New SaveFileDialog
    SFD.Filter = "Exif Images|*.exif"
    If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
      PictureBox1.Image.Save(SFD.FileName, ImageFormat.Exif)
    End If
  End Sub
  ''' <summary>
  ''' This writes the same ordinary BMP file as the BMP item.
  ''' </summary>
  Private Sub MemoryBMPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemoryBMPToolStripMenuItem.Click
    Dim SFD As New SaveFileDialog
    SFD.Filter = "BMP Images|*.bmp"
    If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
      PictureBox1.Image.Save(SFD.FileName, ImageFormat.Bmp)
    End If
  End Sub
  Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
    Dim OFD As New OpenFileDialog
    ' One filter entry groups every listed extension, so files of any of these types show together
    ' in the dialog.
    OFD.Filter = "Image Files|*.jpeg;*.jpg;*.gif;*.tiff;*.bmp;*.ico;*.wmf;*.exif;*.emf;*.png"
    If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
      ' The box loads the picture from this path itself. The path stays in ImageLocation for the
      ' copy-location item, and later rotations and saves work on the loaded image.
      PictureBox1.ImageLocation = OFD.FileName
    End If
  End Sub
  Private Sub CopyImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyImageToolStripMenuItem.Click
    ' The clipboard gets the image as it is now, including any rotations or flips done since it
    ' was loaded.
    Clipboard.SetImage(PictureBox1.Image)
  End Sub
  Private Sub CopyImageLocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyImageLocationToolStripMenuItem.Click
    ' This is the path last opened, not where the picture was last saved. A picture set in code
    ' has no path, and nothing is copied.
    If PictureBox1.ImageLocation <> "" Then Clipboard.SetText(PictureBox1.ImageLocation)
  End Sub
End Class
