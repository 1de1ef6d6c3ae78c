Imports System.Net
Imports System.Text

''' <summary>
''' A loopback web server for the tests: serves the pages a test puts in it and records each
''' path asked for.
''' </summary>
Public Class Pages
    Implements IDisposable

    Public ReadOnly Root As String
    ''' <summary>
    ''' Holds each request path in arrival order, without the leading slash, including paths that
    ''' got a 404. Serve adds to it from listener threads, so readers lock it as WasAsked does.
    ''' </summary>
    Public ReadOnly Asked As New List(Of String)
    Private ReadOnly Content As New Dictionary(Of String, String)
    Private ReadOnly Listener As New HttpListener

    Public Sub New()
        ' The port is drawn from 20000 to 39999, because Random.Next excludes its upper bound.
        Dim port As Integer = New Random().Next(20000, 40000)
        Root = "http://127.0.0.1:" & port & "/"
        Listener.Prefixes.Add(Root)
        Listener.Start()
        ' Starts the first asynchronous accept. Serve starts the next one for every request after
        ' that.
        Listener.BeginGetContext(AddressOf Serve, Nothing)
    End Sub

    Default Public WriteOnly Property Page(path As String) As String
        Set(value As String)
            SyncLock Content
                Content(path) = value
            End SyncLock
        End Set
    End Property

    Public Function WasAsked(path As String) As Boolean
        SyncLock Asked
            Return Asked.Contains(path)
        End SyncLock
    End Function

    Private Sub Serve(result As IAsyncResult)
        Dim context As HttpListenerContext
        Try
            context = Listener.EndGetContext(result)
            ' The next accept is started before this request is answered, so later requests are
            ' not held up. After Dispose closes the listener, EndGetContext throws and the catch
            ' ends the chain.
            Listener.BeginGetContext(AddressOf Serve, Nothing)
        Catch ex As Exception
            Exit Sub
        End Try
        ' "/j6-0.html" becomes "j6-0.html", the same key form that Page stores and Asked records.
        ' The query string is not part of AbsolutePath.
        Dim path As String = context.Request.Url.AbsolutePath.TrimStart("/"c)
        SyncLock Asked
            Asked.Add(path)
        End SyncLock
        Dim body As String = Nothing
        SyncLock Content
            Content.TryGetValue(path, body)
        End SyncLock
        If body Is Nothing Then
            context.Response.StatusCode = 404
            body = "<html><head><title>Not Found</title></head><body>Not Found</body></html>"
        End If
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(body)
        ' Paths ending in .rss or .xml are sent as an RSS feed type and everything else as HTML,
        ' so the browser can tell a feed address from a page.
        context.Response.ContentType = If(path.EndsWith(".rss") OrElse path.EndsWith(".xml"), "application/rss+xml", "text/html")
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Listener.Close()
    End Sub
End Class
