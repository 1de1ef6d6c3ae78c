' Opens a PDF the user picks and shows its text, page by page, in RichTextBox1 through the PdfPig
' library. Any failure while opening or reading the file is reported in a message box.
Imports UglyToad.PdfPig
Imports UglyToad.PdfPig.DocumentLayoutAnalysis.TextExtractor

Public Class PDFViewer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim open As New OpenFileDialog
        open.Title = "FireWeb PDF Viewer"
        open.Filter = "PDF Files|*.pdf|All Files|*.*"
        If open.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' PdfPig reads each page's text; the pages are not drawn.
                Dim text As New System.Text.StringBuilder
                Using document As PdfDocument = PdfDocument.Open(open.FileName)
                    For Each page In document.GetPages()
                        ' Each page gets a header such as ----- Page 2 of 5 ----- before its text.
                        text.AppendLine("----- Page " & page.Number & " of " & document.NumberOfPages & " -----")
                        text.AppendLine(ContentOrderTextExtractor.GetText(page))
                        text.AppendLine()
                    Next
                End Using
                ' The box and title change only after every page is read, so a failure midway
                ' leaves the previous document shown.
                RichTextBox1.Text = text.ToString
                Me.Text = "FireWeb PDF Viewer - " & System.IO.Path.GetFileName(open.FileName)
            Catch ex As Exception
                MessageBox.Show("This PDF could not be read: " & ex.Message, "FireWeb PDF Viewer")
            End Try
        End If
    End Sub
End Class
