''' <summary>
''' FireWeb Help: shows the help page held in the resources.
''' </summary>
Public Class Help
    Private Sub Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.DocumentText = My.Resources.Fireweb_help
    End Sub
End Class
