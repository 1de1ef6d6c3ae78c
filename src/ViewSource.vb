''' <summary>
''' Page source window. The caller puts the page's source in RichTextBox1.
''' </summary>
Public Class ViewSource

End Class
