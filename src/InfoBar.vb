''' <summary>
''' A thin bar across the top of a tab that tells the user something about the page, in Label1.
''' </summary>
Public Class InfoBar
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Label1 As New System.Windows.Forms.Label

    Public Sub New()
        Label1.Dock = DockStyle.Fill
        Label1.ForeColor = Color.White
        Label1.TextAlign = ContentAlignment.MiddleLeft
        Controls.Add(Label1)
    End Sub

End Class
