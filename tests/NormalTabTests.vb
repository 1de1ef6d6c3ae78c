Imports System.Net
Imports System.Reflection
Imports System.Text

''' <summary>J3 J4 J5 J12 J13 J14 J24: what the user does in a normal tab (frmBrowser).</summary>
Public Class NormalTabTests
    Private Shared ReadOnly History As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "User Data", "History")

    ''' <summary>Opens a normal tab with the + button, as the user does, and gives it.</summary>
    Private Shared Function NewTab() As frmBrowser
        Program.Click(Program.Window().Addtab)
        Return CType(Program.Selected(), frmBrowser)
    End Function

    ''' <summary>Raises one of a control's own events (OnKeyDown, OnDragDrop, ...) as Windows Forms does.</summary>
    Private Shared Sub Raise(target As Control, name As String, args As EventArgs)
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, {args})
    End Sub

    Private Shared Sub Press(target As Control, key As Keys)
        Raise(target, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    Private Shared Sub Type(bar As ComboBox, text As String, key As Keys)
        bar.Text = text
        Press(bar, key)
    End Sub

    <Fact>
    Public Sub AddressBarOpensThePageByEnterGoAndCtrlEnter()
        Ui.Run(Sub()
                   Using pages As New Pages, away As New Internet
                       pages("j3.html") = "<html><head><title>J3 Page</title></head><body>three</body></html>"
                       pages("j3b.html") = "<html><head><title>J3 Other</title></head><body>other</body></html>"
                       Dim tab As frmBrowser = NewTab()
                       Try
                           Type(tab.Addressbar, pages.Root & "j3.html", Keys.Enter)
                           Assert.Equal("J3 Page", tab.Text)
                           Assert.StartsWith("J3 Page - ", Program.Window().Text)
                           Assert.Equal(pages.Root & "j3.html", tab.Addressbar.Text)
                           Assert.Equal(pages.Root & "j3.html", File.ReadAllText(Path.Combine(History, "J3 Page.fwh")))
                           Assert.Contains(pages.Root & "j3.html", Program.Settings.Autocomplete.Cast(Of String))
                           tab.Addressbar.Text = pages.Root & "j3b.html"
                           tab.GoToolStripMenuItem.PerformClick()
                           Assert.Equal("J3 Other", tab.Text)
                           Type(tab.Addressbar, "jthree", Keys.Enter Or Keys.Control)
                           Assert.Equal("http://www.jthree.com/", tab.Addressbar.Text)
                           Assert.Contains("http://www.jthree.com/", away.Asked)
                       Finally
                           Program.Window().CloseTabToolStripMenuItem1.PerformClick()
                       End Try
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' Stands in for the internet for the addresses the program makes up itself (www.X.com, the
    ''' search and translate sites): a loopback proxy for every address but 127.0.0.1 that records
    ''' what was asked and answers with a page titled by the host.
    ''' </summary>
    Private Class Internet
        Implements IDisposable

        Public ReadOnly Asked As New List(Of String)
        Private ReadOnly Listener As New HttpListener
        Private ReadOnly Before As IWebProxy = WebRequest.DefaultWebProxy

        Public Sub New()
            Dim port As Integer = New Random().Next(21000, 22000)
            Listener.Prefixes.Add("http://+:" & port & "/")
            Listener.Start()
            Listener.BeginGetContext(AddressOf Serve, Nothing)
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port & "/", True, {"127\.0\.0\.1"})
        End Sub

        Private Sub Serve(result As IAsyncResult)
            Try
                Dim context As HttpListenerContext = Listener.EndGetContext(result)
                Listener.BeginGetContext(AddressOf Serve, Nothing)
                SyncLock Asked
                    Asked.Add(context.Request.RawUrl)
                End SyncLock
                Dim bytes As Byte() = Encoding.UTF8.GetBytes("<html><head><title>" & context.Request.Url.Host & "</title></head><body>away</body></html>")
                context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                context.Response.Close()
            Catch ex As Exception
            End Try
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            WebRequest.DefaultWebProxy = Before
            Listener.Close()
        End Sub
    End Class
End Class
