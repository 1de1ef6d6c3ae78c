''' <summary>
''' Small popup showing the caller's text in Message. It closes itself when Timer1 ticks.
''' </summary>
Public Class MessagePoper
    Private Sub MessagePoper_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Me.Close()
    End Sub
End Class
