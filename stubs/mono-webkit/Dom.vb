' Part of the mono-webkit renderer stand-in (see WebBrowser.vb): the page as Mono.WebBrowser's DOM
' interfaces show it to WinForms' HtmlDocument and HtmlElement, over a document parsed by
' HtmlAgilityPack, and the plain line layout that the engine draws and points into.
Imports System.Reflection
Imports HtmlAgilityPack
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit

    ''' <summary>One word, link text or image placeholder on a line of the drawn page.</summary>
    Friend Class Box
        Public Bounds As Rectangle
        Public Text As String
        ' The element the text belongs to, and the link it is part of, if any.
        Public Node As HtmlNode
        Public Link As HtmlNode
    End Class

    ''' <summary>A list of elements, as HtmlElementCollection reads it.</summary>
    Friend Class ElementList
        Inherits List(Of IElement)
        Implements IElementCollection

        Sub New(items As IEnumerable(Of IElement))
            MyBase.New(items)
        End Sub

        Private Property Element(index As Integer) As IElement Implements IElementCollection.Item
            Get
                Return Me(index)
            End Get
            Set(value As IElement)
                Me(index) = value
            End Set
        End Property

        Private Property Node(index As Integer) As INode Implements INodeList.Item
            Get
                Return Me(index)
            End Get
            Set(value As INode)
                Me(index) = value
            End Set
        End Property

        Public Overrides Function GetHashCode() As Integer Implements IElementCollection.GetHashCode, INodeList.GetHashCode
            Return MyBase.GetHashCode()
        End Function
    End Class

    ''' <summary>
    ''' An element of the page (one object per element, so WinForms' HtmlElement equality holds).
    ''' Members that no WinForms path used by the program reaches do nothing or give Nothing.
    ''' </summary>
    Friend Class Node
        Implements IElement

        Friend Page As Doc
        Friend Parsed As HtmlNode

        Sub New(page As Doc, parsed As HtmlNode)
            Me.Page = page
            Me.Parsed = parsed
        End Sub

        Public Event Click As NodeEventHandler Implements INode.Click
        Public Event DoubleClick As NodeEventHandler Implements INode.DoubleClick
        Public Event KeyDown As NodeEventHandler Implements INode.KeyDown
        Public Event KeyPress As NodeEventHandler Implements INode.KeyPress
        Public Event KeyUp As NodeEventHandler Implements INode.KeyUp
        Public Event MouseDown As NodeEventHandler Implements INode.MouseDown
        Public Event MouseEnter As NodeEventHandler Implements INode.MouseEnter
        Public Event MouseLeave As NodeEventHandler Implements INode.MouseLeave
        Public Event MouseMove As NodeEventHandler Implements INode.MouseMove
        Public Event MouseOver As NodeEventHandler Implements INode.MouseOver
        Public Event MouseUp As NodeEventHandler Implements INode.MouseUp
        Public Event OnBlur As NodeEventHandler Implements INode.OnBlur
        Public Event OnFocus As NodeEventHandler Implements INode.OnFocus

        ''' <summary>
        ''' Raises a pointer event of this node, naming the element under the pointer. Mono's
        ''' HtmlDocument would give its handlers empty HtmlElementEventArgs, so for each HtmlDocument
        ''' subscribed its own handler list (its Events(key)) is called here, once, with the buttons
        ''' pressed and the pointer's position in the window (the points GetElementFromPoint takes).
        ''' </summary>
        Friend Sub Fire(name As String, target As Node, buttons As MouseButtons, at As Point)
            Dim handler As [Delegate] = Nothing
            Select Case name
                Case "MouseMove" : handler = MouseMoveEvent
                Case "MouseDown" : handler = MouseDownEvent
                Case "MouseUp" : handler = MouseUpEvent
                Case "Click" : handler = ClickEvent
            End Select
            If handler Is Nothing Then Return
            Dim done As New List(Of Object)
            Dim hidden = BindingFlags.NonPublic Or BindingFlags.Instance
            Dim t = GetType(HtmlElementEventArgs)
            For Each h In handler.GetInvocationList()
                If Not TypeOf h.Target Is System.Windows.Forms.HtmlDocument Then
                    Engine.Raise(h, Me, New NodeEventArgs(target))
                ElseIf Not done.Contains(h.Target) Then
                    done.Add(h.Target)
                    Dim args = Activator.CreateInstance(t, True)
                    t.GetField("mouse_buttons_pressed", hidden).SetValue(args, buttons)
                    t.GetField("mouse_position", hidden).SetValue(args, at)
                    Dim events = CType(GetType(System.Windows.Forms.HtmlDocument).GetProperty("Events", hidden).GetValue(h.Target), System.ComponentModel.EventHandlerList)
                    Engine.Raise(events(GetType(System.Windows.Forms.HtmlDocument).GetField(name & "Event", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)), h.Target, args)
                End If
            Next
        End Sub

        Public ReadOnly Property TagName As String Implements IElement.TagName
            Get
                Return Parsed.Name.ToUpperInvariant()
            End Get
        End Property

        ''' <summary>As the hosted engine does, href and src are given resolved against the page's address.</summary>
        Public Function GetAttribute(name As String) As String Implements IElement.GetAttribute
            Dim value = Parsed.GetAttributeValue(name, "")
            If Parsed.Attributes.Contains(name) AndAlso {"href", "src"}.Contains(name.ToLowerInvariant()) Then Return Pages.Resolve(New Uri(Page.Address), value)
            Return HtmlEntity.DeEntitize(value)
        End Function

        Public Sub SetAttribute(name As String, value As String) Implements IElement.SetAttribute
            Parsed.SetAttributeValue(name, value)
            Page.Changed()
        End Sub

        Public Function GetElementsByTagName(name As String) As IElementCollection Implements IElement.GetElementsByTagName
            Return Page.List(Parsed.Descendants().Where(Function(c) c.NodeType = HtmlNodeType.Element AndAlso (name = "*" OrElse String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))))
        End Function

        Public ReadOnly Property All As IElementCollection Implements IElement.All
            Get
                Return GetElementsByTagName("*")
            End Get
        End Property

        Public Property InnerHTML As String Implements IElement.InnerHTML
            Get
                Return Parsed.InnerHtml
            End Get
            Set(value As String)
                Parsed.InnerHtml = value
                Page.Changed()
            End Set
        End Property

        Public Property InnerText As String Implements IElement.InnerText
            Get
                Return HtmlEntity.DeEntitize(Parsed.InnerText)
            End Get
            Set(value As String)
                Parsed.InnerHtml = HtmlAgilityPack.HtmlDocument.HtmlEncode(value)
                Page.Changed()
            End Set
        End Property

        ''' <summary>Setting the html element's OuterHTML is how WinForms sets DocumentText: a new page.</summary>
        Public Property OuterHTML As String Implements IElement.OuterHTML
            Get
                Return Parsed.OuterHtml
            End Get
            Set(value As String)
                If Parsed Is Page.Root Then
                    Page.Browser.Render(value)
                    Return
                End If
                Dim part As New HtmlAgilityPack.HtmlDocument()
                part.LoadHtml(value)
                For Each c In part.DocumentNode.ChildNodes.ToList()
                    Parsed.ParentNode.InsertBefore(c, Parsed)
                Next
                Parsed.Remove()
                Page.Changed()
            End Set
        End Property

        ''' <summary>The size of the element's drawn text; the body's is the page's (see Doc.Extent).</summary>
        Public ReadOnly Property ScrollWidth As Integer Implements IElement.ScrollWidth
            Get
                Return Page.Extent(Parsed).Width
            End Get
        End Property

        Public ReadOnly Property ScrollHeight As Integer Implements IElement.ScrollHeight
            Get
                Return Page.Extent(Parsed).Height
            End Get
        End Property

        Public Overrides Function Equals(obj As Object) As Boolean Implements INode.Equals
            Return obj Is Me
        End Function

        Public Overrides Function GetHashCode() As Integer Implements INode.GetHashCode, IElement.GetHashCode
            Return MyBase.GetHashCode()
        End Function

        ' --- Members with no work to do ---

        Public Property ScrollLeft As Integer Implements IElement.ScrollLeft
        ''' <summary>
        ''' Setting ScrollTop or ScrollLeft here only stores the number and moves nothing. In a real
        ''' DOM, setting them scrolls the element's content.
        ''' </summary>
        Public Property ScrollTop As Integer Implements IElement.ScrollTop
        Public Property Disabled As Boolean Implements IElement.Disabled
        Public Property OuterText As String Implements IElement.OuterText
        ''' <summary>
        ''' Style, Disabled and TabIndex likewise just hold what is written. A real engine would
        ''' restyle the element, disable it or change its place in the focus order.
        ''' </summary>
        Public Property Style As String Implements IElement.Style
        Public Property TabIndex As Integer Implements IElement.TabIndex
        Public Property Value As String Implements INode.Value
        ''' <summary>
        ''' The client and offset sizes and positions are never given values in this stub, so each
        ''' reads 0. A real DOM reports them from the element's laid-out box.
        ''' </summary>
        Public ReadOnly Property ClientHeight As Integer Implements IElement.ClientHeight
        Public ReadOnly Property ClientWidth As Integer Implements IElement.ClientWidth
        Public ReadOnly Property OffsetHeight As Integer Implements IElement.OffsetHeight
        Public ReadOnly Property OffsetLeft As Integer Implements IElement.OffsetLeft
        Public ReadOnly Property OffsetTop As Integer Implements IElement.OffsetTop
        Public ReadOnly Property OffsetWidth As Integer Implements IElement.OffsetWidth
        Public ReadOnly Property OffsetParent As IElement Implements IElement.OffsetParent
        ''' <summary>
        ''' Children, ChildNodes, Parent, the sibling links, Attributes and Owner give Nothing here,
        ''' where a real DOM gives the related nodes or collections. Here the tree can be walked
        ''' only through GetElementsByTagName and All.
        ''' </summary>
        Public ReadOnly Property Children As IElementCollection Implements IElement.Children
        Public ReadOnly Property ContentStream As IO.Stream Implements IElement.ContentStream
        Public ReadOnly Property AccessibleObject As IntPtr Implements INode.AccessibleObject
        Public ReadOnly Property Attributes As IAttributeCollection Implements INode.Attributes
        Public ReadOnly Property ChildNodes As INodeList Implements INode.ChildNodes
        Public ReadOnly Property FirstChild As INode Implements INode.FirstChild
        Public ReadOnly Property LastChild As INode Implements INode.LastChild
        Public ReadOnly Property LocalName As String Implements INode.LocalName
        Public ReadOnly Property [Next] As INode Implements INode.Next
        Public ReadOnly Property Owner As IDocument Implements INode.Owner
        Public ReadOnly Property Parent As INode Implements INode.Parent
        Public ReadOnly Property Previous As INode Implements INode.Previous
        Public ReadOnly Property Type As NodeType Implements INode.Type

        ''' <summary>
        ''' Gives False for every name, even one the element carries. In a real DOM it tells whether
        ''' that attribute is present.
        ''' </summary>
        Public Function HasAttribute(name As String) As Boolean Implements IElement.HasAttribute
            Return False
        End Function

        Public Function AppendChild(child As IElement) As IElement Implements IElement.AppendChild
            Return Nothing
        End Function

        Public Function NoNode(child As INode) As INode Implements INode.AppendChild, INode.RemoveChild
            Return Nothing
        End Function

        Public Function NoNode(child As INode, other As INode) As INode Implements INode.InsertBefore, INode.ReplaceChild
            Return Nothing
        End Function

        ''' <summary>
        ''' Focus and Blur change nothing, so ActiveNode is untouched and Active keeps reporting
        ''' what it did before. A real engine would move the focus.
        ''' </summary>
        Public Sub NoAction() Implements IElement.Blur, IElement.Focus
        End Sub

        Public Sub ScrollIntoView(alignWithTop As Boolean) Implements IElement.ScrollIntoView
        End Sub

        ''' <summary>
        ''' The named event is not raised here, where a real DOM would dispatch it to the element's
        ''' handlers.
        ''' </summary>
        Public Sub FireEvent(eventName As String) Implements INode.FireEvent
        End Sub

        ''' <summary>
        ''' Handlers passed here are dropped, where a real DOM would call them when the named event
        ''' fires.
        ''' </summary>
        Public Sub NoHandler(eventName As String, handler As [Delegate]) Implements INode.AttachEventHandler, INode.DetachEventHandler
        End Sub

        Public Sub NoHandler(eventName As String, handler As EventHandler) Implements INode.AttachEventHandler, INode.DetachEventHandler
        End Sub
    End Class

    ''' <summary>The page: its address, its parsed HTML, its focused element and its layout.</summary>
    Friend Class Doc
        Inherits Node
        Implements IDocument

        Private Const Margin As Integer = 8
        Private Shared ReadOnly Hidden As String() = {"head", "script", "style", "title", "noscript", "template"}
        Private Shared ReadOnly Blocks As String() = {"address", "article", "aside", "blockquote", "body", "center", "dd", "div", "dl", "dt", "fieldset", "figure", "footer", "form", "h1", "h2", "h3", "h4", "h5", "h6", "header", "hr", "html", "li", "main", "nav", "ol", "p", "pre", "section", "table", "tr", "ul"}

        Friend ReadOnly Browser As Engine
        Friend ReadOnly Address As String
        Friend Html As HtmlAgilityPack.HtmlDocument
        Friend ActiveNode As HtmlNode
        Friend Boxes As List(Of Box)
        Friend Width, Height As Integer
        Private x, y As Integer
        Private ReadOnly wrappers As New Dictionary(Of HtmlNode, Node)

        Sub New(browser As Engine, address As String, text As String)
            MyBase.New(Nothing, Nothing)
            Page = Me
            Me.Browser = browser
            Me.Address = address
            Parse(text)
        End Sub

        ''' <summary>Reads the HTML in; a page without a body gets one around its content.</summary>
        Private Sub Parse(text As String)
            Html = Pages.Parse(text)
            Parsed = Html.DocumentNode
            ActiveNode = Nothing
            Changed()
        End Sub

        Friend ReadOnly Property BodyNode As HtmlNode
            Get
                Return Html.DocumentNode.SelectSingleNode("//body")
            End Get
        End Property

        Friend ReadOnly Property Root As HtmlNode
            Get
                Return If(Html.DocumentNode.SelectSingleNode("//html"), BodyNode)
            End Get
        End Property

        Friend Sub Changed()
            Boxes = Nothing
            Browser.Repaint()
        End Sub

        Friend Function Wrap(n As HtmlNode) As Node
            If n Is Nothing Then Return Nothing
            Dim w As Node = Nothing
            If Not wrappers.TryGetValue(n, w) Then
                w = New Node(Me, n)
                wrappers(n) = w
            End If
            Return w
        End Function

        Friend Function List(nodes As IEnumerable(Of HtmlNode)) As ElementList
            Return New ElementList(nodes.Select(Function(n) CType(Wrap(n), IElement)))
        End Function

        ' --- Layout ---

        ''' <summary>
        ''' Lays the body out once per change: words flow and wrap at the window's width, block
        ''' elements start new lines, and each link and each image stands on a line of its own.
        ''' </summary>
        Friend Function Layout() As List(Of Box)
            If Boxes Is Nothing Then
                Boxes = New List(Of Box)
                x = Margin
                y = Margin
                Walk(BodyNode, Nothing)
                Width = If(Boxes.Count = 0, Margin, Boxes.Max(Function(b) b.Bounds.Right)) + Margin
                Height = y + If(x > Margin, Browser.LineHeight, 0) + Margin
            End If
            Return Boxes
        End Function

        Private Sub Walk(n As HtmlNode, link As HtmlNode)
            If n.NodeType = HtmlNodeType.Text Then
                For Each word In HtmlEntity.DeEntitize(n.InnerText).Split({" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf, ChrW(160)}, StringSplitOptions.RemoveEmptyEntries)
                    Put(word, n.ParentNode, link)
                Next
                Return
            End If
            If n.NodeType <> HtmlNodeType.Element OrElse Hidden.Contains(n.Name) Then Return
            Select Case n.Name
                Case "br"
                    Break()
                    Return
                Case "img"
                    Dim alt = n.GetAttributeValue("alt", "")
                    Break()
                    Put("[image: " & If(alt = "", IO.Path.GetFileName(n.GetAttributeValue("src", "")), alt) & "]", n, link)
                    Break()
                    Return
                Case "input"
                    Put("[" & n.GetAttributeValue("value", n.GetAttributeValue("name", "input")) & "]", n, link)
                    Return
                Case "a"
                    If n.Attributes("href") IsNot Nothing Then link = n
            End Select
            Dim block = Blocks.Contains(n.Name) OrElse link Is n
            If block Then Break()
            For Each c In n.ChildNodes
                Walk(c, link)
            Next
            If block Then Break()
        End Sub

        Private Sub Put(text As String, node As HtmlNode, link As HtmlNode)
            Dim w = Browser.Measure(text)
            If x > Margin AndAlso x + w > Math.Max(Browser.ViewW, 200) - Margin Then Break()
            Boxes.Add(New Box With {.Bounds = New Rectangle(x, y, w, Browser.LineHeight), .Text = text, .Node = node, .Link = link})
            x += w
        End Sub

        Private Sub Break()
            If x > Margin Then
                x = Margin
                y += Browser.LineHeight
            End If
        End Sub

        ''' <summary>The box at a point of the page (page coordinates), or Nothing.</summary>
        Friend Function Hit(px As Integer, py As Integer) As Box
            Return Layout().FirstOrDefault(Function(b) b.Bounds.Contains(px, py))
        End Function

        ''' <summary>
        ''' The size an element's text takes; for the html and body elements the whole page's, never
        ''' less than the window, so it is never zero.
        ''' </summary>
        Friend Function Extent(n As HtmlNode) As Size
            Layout()
            If n Is Root OrElse n Is BodyNode OrElse n Is Html.DocumentNode Then Return New Size(Math.Max(Width, Browser.ViewW), Math.Max(Height, Browser.ViewH))
            Dim r = Rectangle.Empty
            For Each b In Boxes.Where(Function(c) c.Node.AncestorsAndSelf().Contains(n))
                r = If(r.IsEmpty, b.Bounds, Rectangle.Union(r, b.Bounds))
            Next
            Return r.Size
        End Function

        ' --- IDocument ---

        Public ReadOnly Property Url As String Implements IDocument.Url
            Get
                Return Address
            End Get
        End Property

        Public ReadOnly Property Domain As String Implements IDocument.Domain
            Get
                Return New Uri(Address).Host
            End Get
        End Property

        Public Property Title As String Implements IDocument.Title
            Get
                Return Pages.Title(Html)
            End Get
            Set(value As String)
                Dim t = Html.DocumentNode.SelectSingleNode("//title")
                If t Is Nothing Then t = Root.PrependChild(Html.CreateElement("title"))
                t.InnerHtml = HtmlAgilityPack.HtmlDocument.HtmlEncode(value)
            End Set
        End Property

        Public ReadOnly Property DocumentElement As IElement Implements IDocument.DocumentElement
            Get
                Return Wrap(Root)
            End Get
        End Property

        Public ReadOnly Property Body As IElement Implements IDocument.Body
            Get
                Return Wrap(BodyNode)
            End Get
        End Property

        ''' <summary>The focused link or field, else the body.</summary>
        Public ReadOnly Property Active As IElement Implements IDocument.Active
            Get
                Return Wrap(If(ActiveNode, BodyNode))
            End Get
        End Property

        Public ReadOnly Property Links As IElementCollection Implements IDocument.Links
            Get
                Return List(Pages.Links(Html))
            End Get
        End Property

        Public ReadOnly Property Images As IElementCollection Implements IDocument.Images
            Get
                Return GetElementsByTagName("img")
            End Get
        End Property

        Private Function DocumentElementsByTagName(name As String) As IElementCollection Implements IDocument.GetElementsByTagName
            Return GetElementsByTagName(name)
        End Function

        Public Function GetElementById(id As String) As IElement Implements IDocument.GetElementById
            Return Wrap(Html.DocumentNode.Descendants().FirstOrDefault(Function(n) n.Id = id))
        End Function

        ''' <summary>The element at a point of the window; the body where no text is.</summary>
        Public Function GetElement(px As Integer, py As Integer) As IElement Implements IDocument.GetElement
            Dim b = Hit(px, py + Browser.ScrollY)
            Return Wrap(If(b Is Nothing, BodyNode, b.Node))
        End Function

        ''' <summary>Writing replaces the page's content; the address stays.</summary>
        Public Sub Write(text As String) Implements IDocument.Write
            Parse(text)
        End Sub

        Private Function DocumentHashCode() As Integer Implements IDocument.GetHashCode
            Return GetHashCode()
        End Function

        ' --- Members with no work to do ---

        Public Event LoadStopped As EventHandler Implements IDocument.LoadStopped
        Public Property ActiveLinkColor As String Implements IDocument.ActiveLinkColor
        Public Property BackColor As String Implements IDocument.BackColor
        Public Property Background As String Implements IDocument.Background
        Public Property Charset As String Implements IDocument.Charset
        ''' <summary>
        ''' Cookie only keeps the string written to it. In a real document, reading it gives the
        ''' cookies stored for the page's address, and writing it adds or updates one.
        ''' </summary>
        Public Property Cookie As String Implements IDocument.Cookie
        Public Property ForeColor As String Implements IDocument.ForeColor
        Public Property LinkColor As String Implements IDocument.LinkColor
        Public Property VisitedLinkColor As String Implements IDocument.VisitedLinkColor
        Public ReadOnly Property Anchors As IElementCollection Implements IDocument.Anchors
        Public ReadOnly Property Applets As IElementCollection Implements IDocument.Applets
        Public ReadOnly Property Forms As IElementCollection Implements IDocument.Forms
        Public ReadOnly Property DocType As IDocumentType Implements IDocument.DocType
        Public ReadOnly Property Implementation As IDOMImplementation Implements IDocument.Implementation
        Public ReadOnly Property Stylesheets As IStylesheetList Implements IDocument.Stylesheets
        Public ReadOnly Property Window As IWindow Implements IDocument.Window

        Public Function CreateAttribute(name As String) As IAttribute Implements IDocument.CreateAttribute
            Return Nothing
        End Function

        ''' <summary>
        ''' Gives Nothing instead of a new element, where a real document creates an unattached
        ''' element of that tag.
        ''' </summary>
        Public Function CreateElement(tagName As String) As IElement Implements IDocument.CreateElement
            Return Nothing
        End Function

        ''' <summary>
        ''' Runs no script and gives Nothing, where a real engine evaluates the script in the page.
        ''' </summary>
        Public Function InvokeScript(script As String) As String Implements IDocument.InvokeScript
            Return Nothing
        End Function
    End Class

End Namespace
