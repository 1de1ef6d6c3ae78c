Namespace Priletix.Controls

    ''' <summary>
    ''' The WebBrowser of the tabs. It adds NewWindow2: when the page asks for a new window, the
    ''' handler may hand back another browser's Application in ppDisp, and the page opens there.
    ''' </summary>
    Public Class VBCMWebBrowser
        Inherits System.Windows.Forms.WebBrowser

        Public Event NewWindow2 As EventHandler(Of WebBrowserNewWindow2EventArgs)

        ''' <summary>The object that stands for this browser when a new window is handed to it.</summary>
        Public ReadOnly Property Application As Object
            Get
                Return Me
            End Get
        End Property

        Protected Overrides Sub OnNewWindow(e As System.ComponentModel.CancelEventArgs)
            ' The engine names the address being opened in the status text as it asks.
            Dim address As String = StatusText
            Dim args As New WebBrowserNewWindow2EventArgs
            RaiseEvent NewWindow2(Me, args)
            e.Cancel = args.Cancel
            Dim target As WebBrowser = TryCast(args.ppDisp, WebBrowser)
            If target IsNot Nothing Then
                e.Cancel = True
                If address <> "" Then target.Navigate(address)
            End If
            MyBase.OnNewWindow(e)
        End Sub

    End Class

    Public Class WebBrowserNewWindow2EventArgs
        Inherits System.ComponentModel.CancelEventArgs

        ''' <summary>The browser that the new window opens in; Nothing lets the engine decide.</summary>
        Public Property ppDisp As Object

    End Class

End Namespace
