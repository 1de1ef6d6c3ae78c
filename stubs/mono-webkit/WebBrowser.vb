' mono-webkit: a renderer stand-in. Under Mono, System.Windows.Forms.WebBrowser has no engine of
' its own; with MONO_BROWSER_ENGINE=webkit, Mono.WebBrowser.Manager loads the assembly
' "mono-webkit" (beside the program's exe) and uses its Mono.WebKit.WebBrowser as the
' Mono.WebBrowser.IWebBrowser behind the control. This plain stand-in lets the program's code run:
' it fetches pages (file://, http://, https://) synchronously on the control's thread, parses them
' with HtmlAgilityPack, raises the engine events that WinForms turns into Navigating, Navigated,
' DocumentCompleted and StatusTextChanged, keeps a history, and draws the page's text into the
' control with each link and image on a line of its own. It runs no script and applies no style.
Imports System.Reflection
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit

    ''' <summary>
    ''' The class Mono creates. IWebBrowser has an event whose handler returns a value
    ''' (CreateNewWindow), which Visual Basic cannot declare, so a new WebBrowser is a proxy that
    ''' passes each IWebBrowser call to an Engine member of the same name. IWebBrowser members the
    ''' Engine lacks do nothing and give the default value.
    ''' </summary>
    <Forward>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public Class ForwardAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Return New Forwarder().GetTransparentProxy()
        End Function
    End Class

    Public Class Forwarder
        Inherits RealProxy
        Implements System.Runtime.Remoting.IRemotingTypeInfo

        Private ReadOnly target As New Engine()

        Sub New()
            MyBase.New(GetType(WebBrowser))
        End Sub

        Public Property TypeName As String = GetType(WebBrowser).FullName Implements System.Runtime.Remoting.IRemotingTypeInfo.TypeName

        Public Function CanCastTo(t As Type, o As Object) As Boolean Implements System.Runtime.Remoting.IRemotingTypeInfo.CanCastTo
            Return t Is GetType(IWebBrowser) OrElse t.IsAssignableFrom(GetType(WebBrowser))
        End Function

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then Return EnterpriseServicesHelper.CreateConstructionReturnMessage(msg, GetTransparentProxy())
            Dim c = CType(msg, IMethodCallMessage)
            Dim m = target.GetType().GetMethod(c.MethodName, CType(c.MethodSignature, Type()))
            Dim result As Object = Nothing
            Try
                If m IsNot Nothing Then
                    result = m.Invoke(target, c.Args)
                ElseIf CType(c.MethodBase, MethodInfo).ReturnType.IsValueType AndAlso CType(c.MethodBase, MethodInfo).ReturnType IsNot GetType(Void) Then
                    result = Activator.CreateInstance(CType(c.MethodBase, MethodInfo).ReturnType)
                End If
            Catch ex As TargetInvocationException
                Return New ReturnMessage(ex.InnerException, c)
            End Try
            Return New ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
        End Function
    End Class

    ''' <summary>The engine itself: navigation, history, events, drawing and the pointer.</summary>
    Public Class Engine
        Implements INavigation

        Public Event LoadStarted As LoadStartedEventHandler
        Public Event LoadCommited As LoadCommitedEventHandler
        Public Event LoadFinished As LoadFinishedEventHandler
        Public Event StatusChanged As StatusChangedEventHandler
        Public Event SecurityChanged As SecurityChangedEventHandler
        Public Event ContextMenuShown As ContextMenuEventHandler
        Public Event Focus As EventHandler

        Private newWindow As CreateNewWindowEventHandler
        Private host As System.Windows.Forms.WebBrowser
        Private doc As Doc
        ' Each history entry is {address, html}; html is Nothing for a page fetched again.
        Private ReadOnly hist As New List(Of String())
        Private pos As Integer = -1
        ' The control's Navigating arguments, so that a cancel there stops the load.
        Private ReadOnly navs As New List(Of WebBrowserNavigatingEventArgs)
        Private status As String = ""
        Private Const CannotTitle As String = "Internet Explorer cannot display the webpage" ' the error page's, as on Windows
        Private hover As HtmlAgilityPack.HtmlNode
        Friend ViewW, ViewH, ScrollY As Integer
        Friend Font As Font = Control.DefaultFont

        Public Sub add_CreateNewWindow(handler As CreateNewWindowEventHandler)
            newWindow = CType([Delegate].Combine(newWindow, handler), CreateNewWindowEventHandler)
        End Sub

        ''' <summary>
        ''' Mono hands over the control's own window; the page is painted on it. A control that is
        ''' never disposed (a program ending by End) is not finalized: its finalizer would call
        ''' Shutdown through the proxy, which Mono cannot do while the program ends.
        ''' </summary>
        Public Function Load(handle As IntPtr, width As Integer, height As Integer) As Boolean
            host = TryCast(Control.FromHandle(handle), System.Windows.Forms.WebBrowser)
            ViewW = width
            ViewH = height
            doc = New Doc(Me, "about:blank", "")
            If host IsNot Nothing Then
                GC.SuppressFinalize(host)
                Font = host.Font
                AddHandler host.Navigating, Sub(s, e)
                                                navs.Add(e)
                                                SetReady()
                                            End Sub
                ' The hosted engine takes Ctrl+O and Ctrl+F itself, so they reach the page and not the
                ' window's menu, whose Open and Find send them to the page again.
                AddHandler host.PreviewKeyDown, Sub(s, e) e.IsInputKey = e.IsInputKey OrElse e.KeyData = (Keys.Control Or Keys.O) OrElse e.KeyData = (Keys.Control Or Keys.F)
                Listen("Paint", New PaintEventHandler(AddressOf HostPaint))
                Listen("MouseMove", New MouseEventHandler(AddressOf HostMouseMove))
                Listen("MouseDown", New MouseEventHandler(AddressOf HostMouseDown))
                Listen("MouseUp", New MouseEventHandler(AddressOf HostMouseUp))
                Listen("MouseClick", New MouseEventHandler(AddressOf HostMouseClick))
                Listen("MouseWheel", New MouseEventHandler(AddressOf HostMouseWheel))
            End If
            Return True
        End Function

        ''' <summary>
        ''' WebBrowserBase refuses handlers for its Paint and mouse events, so they go straight into
        ''' the control's event list (Mono's Control keys it by fields named like "PaintEvent").
        ''' </summary>
        Private Sub Listen(name As String, handler As [Delegate])
            Dim events = CType(GetType(System.ComponentModel.Component).GetProperty("Events", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(host), System.ComponentModel.EventHandlerList)
            events.AddHandler(GetType(Control).GetField(name & "Event", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), handler)
        End Sub

        Public ReadOnly Property Document As IDocument
            Get
                Return doc
            End Get
        End Property

        Public ReadOnly Property Navigation As INavigation
            Get
                Return Me
            End Get
        End Property

        Public Sub Resize(width As Integer, height As Integer)
            ViewW = width
            ViewH = height
            doc.Changed()
        End Sub

        Public Sub Render(html As String)
            Open("about:blank", html, -1)
        End Sub

        Public Sub Render(data As Byte())
            Render(System.Text.Encoding.UTF8.GetString(data))
        End Sub

        ' --- Navigation and history ---

        Public Sub Go(url As String) Implements INavigation.Go
            Open(url, Nothing, -1)
        End Sub

        Public Sub Go(url As String, flags As LoadFlags) Implements INavigation.Go
            Go(url)
        End Sub

        Public Sub Go(index As Integer) Implements INavigation.Go
        End Sub

        Public Sub Go(index As Integer, relative As Boolean) Implements INavigation.Go
        End Sub

        Public Sub Home() Implements INavigation.Home
            Go("about:blank")
        End Sub

        Public Function Back() As Boolean Implements INavigation.Back
            Return CanGoBack AndAlso Open(hist(pos - 1)(0), hist(pos - 1)(1), pos - 1)
        End Function

        Public Function Forward() As Boolean Implements INavigation.Forward
            Return CanGoForward AndAlso Open(hist(pos + 1)(0), hist(pos + 1)(1), pos + 1)
        End Function

        Public Sub Reload() Implements INavigation.Reload
            If pos >= 0 Then Open(hist(pos)(0), hist(pos)(1), pos)
        End Sub

        ''' <summary>
        ''' Mono's Control.OnEnabledChanged calls Refresh, which Mono's WebBrowser makes a reload after
        ''' dropping its document, so every modal window would reload each tab. The hosted engine only
        ''' repaints there; so does this, with the page shown made the control's document again.
        ''' </summary>
        Public Sub Reload(opt As ReloadOption) Implements INavigation.Reload
            Dim frames = New StackTrace().GetFrames().Select(Function(f) f.GetMethod()).ToList()
            Dim refresh = frames.FindIndex(Function(m) m.DeclaringType Is GetType(System.Windows.Forms.WebBrowser) AndAlso m.Name = "Refresh" AndAlso m.GetParameters().Length = 0)
            If refresh >= 0 AndAlso refresh + 1 < frames.Count AndAlso frames(refresh + 1).Name = "OnEnabledChanged" Then
                SetReady()
                Repaint()
            Else
                Reload()
            End If
        End Sub

        ''' <summary>Loads are synchronous, so there is never one to stop.</summary>
        Public Sub [Stop]() Implements INavigation.Stop
        End Sub

        Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack
            Get
                Return pos > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean Implements INavigation.CanGoForward
            Get
                Return pos < hist.Count - 1
            End Get
        End Property

        Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
            Get
                Return hist.Count
            End Get
        End Property

        ''' <summary>
        ''' Shows one page: LoadStarted (WinForms: Navigating, whose cancel leaves the page as it was),
        ''' then the page is fetched when html is Nothing, SecurityChanged (EncryptionLevel),
        ''' LoadCommited (Navigated), DocumentTitleChanged, CanGoBackChanged/CanGoForwardChanged when
        ''' they change, and LoadFinished (DocumentCompleted). index is the history entry shown, or
        ''' -1 for a new entry after the current one.
        ''' </summary>
        Private Function Open(url As String, html As String, index As Integer) As Boolean
            Dim u As Uri = Nothing
            If Not Uri.TryCreate(url, UriKind.Absolute, u) AndAlso Not Uri.TryCreate("http://" & url, UriKind.Absolute, u) Then
                u = New Uri("about:blank")
                html = Pages.ErrorPage(CannotTitle, url, "The address is not valid.")
            End If
            Dim address = u.AbsoluteUri
            Dim mark = navs.Count
            Dim started As New LoadStartedEventArgs(address, "")
            Raise(LoadStartedEvent, Me, started)
            Dim cancel = started.Cancel OrElse (navs.Count > mark AndAlso navs(mark).Cancel)
            navs.RemoveRange(mark, navs.Count - mark)
            If cancel Then
                SetReady()
                Return False
            End If
            Dim back = CanGoBack, fwd = CanGoForward
            If index < 0 Then
                hist.RemoveRange(pos + 1, hist.Count - pos - 1)
                hist.Add({address, html})
                pos = hist.Count - 1
            Else
                pos = index
            End If
            Dim page As New Doc(Me, address, If(html, Pages.Fetch(u, Nothing, CannotTitle)))
            doc = page
            ScrollY = 0
            hover = Nothing
            SetReady()
            Raise(SecurityChangedEvent, Me, New SecurityChangedEventArgs(If(u.Scheme = Uri.UriSchemeHttps, SecurityLevel.Secure, SecurityLevel.Insecure)))
            Raise(LoadCommitedEvent, Me, New LoadCommitedEventArgs(address))
            HostEvent("OnDocumentTitleChanged")
            If back <> CanGoBack Then HostEvent("OnCanGoBackChanged")
            If fwd <> CanGoForward Then HostEvent("OnCanGoForwardChanged")
            If status <> "" Then SetStatus("")
            If doc Is page Then Raise(LoadFinishedEvent, Me, New LoadFinishedEventArgs(address))
            Repaint()
            Return True
        End Function

        ''' <summary>
        ''' Mono's control forgets its document when a load starts and makes it again only at
        ''' DocumentCompleted. As on Windows, the page shown stays the control's Document while
        ''' Navigating runs and after a cancel, and the new page is it from Navigated on.
        ''' </summary>
        Private Sub SetReady()
            If host Is Nothing Then Return
            GetType(WebBrowserBase).GetField("documentReady", BindingFlags.NonPublic Or BindingFlags.Instance)?.SetValue(host, True)
            GetType(System.Windows.Forms.WebBrowser).GetField("document", BindingFlags.NonPublic Or BindingFlags.Instance)?.SetValue(host, Nothing)
            Dim built = host.Document ' made again over the page shown; DocumentTitle reads it
        End Sub

        ''' <summary>Raises a WinForms event that Mono's control maps from no engine event.</summary>
        Private Sub HostEvent(name As String)
            Dim m = GetType(System.Windows.Forms.WebBrowser).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance)
            If host IsNot Nothing AndAlso m IsNot Nothing Then Raise([Delegate].CreateDelegate(GetType(Action(Of EventArgs)), host, m), EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Calls each subscriber of an engine event the way the real engine's COM boundary does: an
        ''' exception thrown by a handler ends that handler only; it is written to Console.Error in
        ''' one line and the engine goes on as if the handler had returned. Gives the last result.
        ''' </summary>
        Friend Shared Function Raise(handler As [Delegate], ParamArray args As Object()) As Object
            Dim result As Object = Nothing
            If handler Is Nothing Then Return result
            For Each d In handler.GetInvocationList()
                Try
                    result = d.DynamicInvoke(args)
                Catch ex As TargetInvocationException
                    Console.Error.WriteLine("mono-webkit: " & d.Method.Name & ": " & ex.InnerException.GetType().FullName & ": " & ex.InnerException.Message.Replace(vbLf, " ").Replace(vbCr, "") & " at " & ex.InnerException.TargetSite?.DeclaringType?.FullName & "." & ex.InnerException.TargetSite?.Name)
                End Try
            Next
            Return result
        End Function

        Private Sub SetStatus(text As String)
            status = text
            Raise(StatusChangedEvent, Me, New StatusChangedEventArgs(text, 0))
        End Sub

        ' --- Drawing and the pointer ---

        Friend Sub Repaint()
            If host IsNot Nothing Then host.Invalidate()
        End Sub

        Friend ReadOnly Property LineHeight As Integer
            Get
                Return Font.Height + 4
            End Get
        End Property

        Friend Function Measure(text As String) As Integer
            Return TextRenderer.MeasureText(text, Font, Size.Empty, TextFormatFlags.NoPadding).Width + 4
        End Function

        Private Sub HostPaint(sender As Object, e As PaintEventArgs)
            e.Graphics.Clear(Color.White)
            For Each b In doc.Layout()
                Dim r = b.Bounds
                r.Offset(0, -ScrollY)
                If Not r.IntersectsWith(e.ClipRectangle) Then Continue For
                If b.Node.Name = "img" Then e.Graphics.DrawRectangle(Pens.Gray, r.X, r.Y, r.Width - 4, r.Height - 1)
                TextRenderer.DrawText(e.Graphics, b.Text, Font, New Point(r.X + 1, r.Y + 2), If(b.Link Is Nothing, Color.Black, Color.Blue), TextFormatFlags.NoPadding)
            Next
        End Sub

        Private Function Under(e As MouseEventArgs) As Box
            Return doc.Hit(e.X, e.Y + ScrollY)
        End Function

        Private Function Target(b As Box) As Node
            Return doc.Wrap(If(b Is Nothing, doc.BodyNode, b.Node))
        End Function

        ''' <summary>The document's MouseMove, then StatusText shows the address of the link pointed at.</summary>
        Private Sub HostMouseMove(sender As Object, e As MouseEventArgs)
            Dim b = Under(e)
            doc.Fire("MouseMove", Target(b), e.Button Or Control.MouseButtons, e.Location)
            Dim link = If(b Is Nothing, Nothing, b.Link)
            If link Is hover Then Return
            hover = link
            SetStatus(If(link Is Nothing, "", Pages.Resolve(New Uri(doc.Address), link.GetAttributeValue("href", ""))))
        End Sub

        ''' <summary>
        ''' A press focuses the control (WinForms answers the Focus event, and the wheel then comes
        ''' here) and the link or field under the pointer (the document's ActiveElement).
        ''' </summary>
        Private Sub HostMouseDown(sender As Object, e As MouseEventArgs)
            Raise(FocusEvent, Me, EventArgs.Empty)
            Dim b = Under(e)
            doc.ActiveNode = If(b Is Nothing, Nothing, If(b.Link, If(b.Node.Name = "input", b.Node, Nothing)))
            doc.Fire("MouseDown", Target(b), e.Button Or Control.MouseButtons, e.Location)
        End Sub

        Private Sub HostMouseUp(sender As Object, e As MouseEventArgs)
            doc.Fire("MouseUp", Target(Under(e)), e.Button Or Control.MouseButtons, e.Location)
            If e.Button = MouseButtons.Right Then Raise(ContextMenuShownEvent, Me, New ContextMenuEventArgs(e.X, e.Y))
        End Sub

        ''' <summary>
        ''' A left click on a link follows it when the engine can load its scheme (a javascript: or
        ''' goto: link does nothing); target=_blank first asks for a new window.
        ''' </summary>
        Private Sub HostMouseClick(sender As Object, e As MouseEventArgs)
            Dim b = Under(e)
            doc.Fire("Click", Target(b), e.Button Or Control.MouseButtons, e.Location)
            If e.Button <> MouseButtons.Left OrElse b Is Nothing OrElse b.Link Is Nothing Then Return
            Dim address As Uri = Nothing
            If Not Uri.TryCreate(Pages.Resolve(New Uri(doc.Address), b.Link.GetAttributeValue("href", "")), UriKind.Absolute, address) OrElse Not {"http", "https", "file", "about"}.Contains(address.Scheme) Then Return
            If b.Link.GetAttributeValue("target", "") = "_blank" AndAlso CBool(If(Raise(newWindow, Me, New CreateNewWindowEventArgs(False)), False)) Then Return
            Go(address.AbsoluteUri)
        End Sub

        Private Sub HostMouseWheel(sender As Object, e As MouseEventArgs)
            doc.Layout()
            ScrollY = Math.Max(0, Math.Min(doc.Height - ViewH, ScrollY - (e.Delta \ 120) * 3 * LineHeight))
            Repaint()
        End Sub
    End Class

End Namespace
