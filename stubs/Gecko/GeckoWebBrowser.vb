' Gecko: a plain stand-in for GeckoFX (namespace Gecko), the Mozilla engine control, which no
' package registry serves. GeckoWebBrowser really loads pages (about:blank, file:// and http(s)://
' through HttpWebRequest) and parses them with HtmlAgilityPack, but draws them plainly: the page's
' text, with each link, image, form field and submit button on a line of its own. It runs no
' scripts and no CSS. Only the members the program calls are here.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Namespace Gecko

    Public Class GeckoWebBrowser
        Inherits ScrollableControl

        Public Event Navigating As EventHandler(Of GeckoNavigatingEventArgs)
        Public Event Redirecting As EventHandler(Of GeckoRedirectingEventArgs)
        Public Event StatusTextChanged As EventHandler
        Public Event JavascriptError As EventHandler(Of JavascriptErrorEventArgs)
        Public Event CreateWindow2 As EventHandler(Of GeckoCreateWindow2EventArgs)
        Public Event DomSubmit As EventHandler(Of GeckoDomEventArgs)
        Public Event DocumentCompleted As EventHandler

        ' One drawn line: a run of text, a link (a), an image (img), a form field (input) or a
        ' submit button (submit). Nodes are the DOM nodes the line shows.
        Private Class Line
            Public Kind As String
            Public Text As String = ""
            Public Node As HtmlNode
            Public Nodes As New List(Of HtmlNode)
            Public Big As Boolean
            Public Rect As Rectangle
        End Class

        Private Shared ReadOnly Blocks As String() = {"p", "div", "br", "hr", "h1", "h2", "h3", "h4", "h5", "h6", "li", "ul", "ol", "dl", "dt", "dd", "tr", "table", "form", "blockquote", "pre", "section", "article", "header", "footer", "nav", "aside", "main", "center", "fieldset"}
        Private Shared ReadOnly Fields As String() = {"text", "password", "email", "search", "tel", "url", "number"}
        Private Const PageMargin As Integer = 8
        Private Const ProblemTitle As String = "Problem loading page"

        Private lines As New List(Of Line)
        Private pending As Line
        Private headingDepth As Integer
        Private fonts As Font()
        Private pageSize As Size
        Private source As String
        Private zoom As Single = 1
        Private selFrom As Integer = -1, selTo As Integer = -1, pressed As Integer = -1
        Private stopped As Boolean
        Private status As String = ""

        Public ReadOnly Property Url As Uri
        Public ReadOnly Property Document As GeckoDomDocument

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            AutoScroll = True
            MakeFonts()
            ShowPage("<html><head></head><body></body></html>", New Uri("about:blank"))
        End Sub

        Public ReadOnly Property DocumentTitle As String
            Get
                Return Pages.Title(Document.Html)
            End Get
        End Property

        Public ReadOnly Property StatusText As String
            Get
                Return status
            End Get
        End Property

        Private Sub SetStatus(ByVal text As String)
            If text = status Then Return
            status = text
            RaiseEvent StatusTextChanged(Me, EventArgs.Empty)
        End Sub

        ' Takes an address, a file path, or a host without a scheme (http:// is put in front).
        Public Sub Navigate(ByVal url As String)
            If url.StartsWith("javascript:", StringComparison.OrdinalIgnoreCase) Then
                ' There is no script engine here, so the script is reported as not run.
                RaiseEvent JavascriptError(Me, New JavascriptErrorEventArgs(0, 1, "Scripts are not run by this renderer: " & url))
                Return
            End If
            Dim target As Uri = Nothing
            If File.Exists(url) Then
                target = New Uri(Path.GetFullPath(url))
            ElseIf Not Uri.TryCreate(url, UriKind.Absolute, target) AndAlso Not Uri.TryCreate("http://" & url, UriKind.Absolute, target) Then
                ShowPage(Pages.ErrorPage(ProblemTitle, url, "The address is not valid."), New Uri("about:blank"))
                Return
            End If
            ' Load runs to the end before Navigate returns, so Navigating, Redirecting,
            ' DocumentCompleted and the status changes have all been raised by then. GeckoFX's
            ' Navigate returns at once, and those events follow as the page loads.
            Load(target, Nothing)
        End Sub

        Public Sub LoadHtml(ByVal html As String)
            ShowPage(html, New Uri("about:blank"))
        End Sub

        Public Sub Reload()
            If Url.Scheme = "about" Then ShowPage(source, Url) Else Load(Url, Nothing)
        End Sub

        ' Pages load synchronously, so this matters only while a load raises its events: a
        ' Redirecting handler that calls Stop ends the load there.
        Public Sub [Stop]()
            ' A Stop outside a load has no lasting effect, because Load clears the flag before
            ' fetching, whereas GeckoFX's Stop aborts whatever load is running.
            stopped = True
        End Sub

        ' Navigating (cancellable) -> Redirecting for each redirect -> the page is shown (DocumentCompleted)
        ' -> status "Done". A cancelled Navigating or Redirecting leaves the page as it was.
        Private Sub Load(ByVal target As Uri, ByVal post As String)
            Dim args As New GeckoNavigatingEventArgs(target)
            RaiseEvent Navigating(Me, args)
            If args.Cancel Then Return
            stopped = False
            SetStatus("Loading " & target.ToString())
            Dim page = Pages.Fetch(target, post, ProblemTitle, Function(address)
                                                                   Dim moved As New GeckoRedirectingEventArgs(address)
                                                                   RaiseEvent Redirecting(Me, moved)
                                                                   Return Not (moved.Cancel OrElse stopped)
                                                               End Function)
            If page IsNot Nothing Then ShowPage(page, target)
            SetStatus(If(page Is Nothing, "", "Done"))
        End Sub

        Private Sub ShowPage(ByVal page As String, ByVal target As Uri)
            Dim doc = Pages.Parse(page)
            source = page
            _Url = target
            _Document = New GeckoDomDocument(Me, doc, target)
            selFrom = -1
            AutoScrollPosition = Point.Empty
            Relayout()
            RaiseEvent DocumentCompleted(Me, EventArgs.Empty)
        End Sub

        ' ---- Plain layout and drawing ----

        Private Sub MakeFonts()
            Dim size = Font.Size * zoom
            fonts = {New Font(Font.FontFamily, size), New Font(Font.FontFamily, size * 1.5F, FontStyle.Bold), New Font(Font.FontFamily, size, FontStyle.Underline)}
        End Sub

        Private Function LineFont(ByVal ln As Line) As Font
            Return If(ln.Big, fonts(1), If(ln.Kind = "a", fonts(2), fonts(0)))
        End Function

        Friend Sub Relayout()
            lines.Clear()
            pending = Nothing
            headingDepth = 0
            Walk(Document.Body.Node)
            Flush()
            Dim wrap = Math.Max(100, Width - 2 * PageMargin - SystemInformation.VerticalScrollBarWidth)
            Dim y = PageMargin
            Using bmp As New Bitmap(1, 1), g = Graphics.FromImage(bmp)
                For Each ln In lines
                    Dim size = g.MeasureString(ln.Text, LineFont(ln), wrap)
                    ln.Rect = New Rectangle(PageMargin, y, CInt(Math.Ceiling(size.Width)), CInt(Math.Ceiling(size.Height)))
                    y += ln.Rect.Height + 4
                Next
            End Using
            pageSize = New Size(wrap + 2 * PageMargin, y + PageMargin)
            AutoScrollMinSize = New Size(0, pageSize.Height)
            Invalidate()
        End Sub

        Private Sub Walk(ByVal node As HtmlNode)
            Select Case node.Name
                Case "#text"
                    Dim text = Clean(node.InnerText)
                    If text.Trim() = "" Then Return
                    If pending Is Nothing Then pending = New Line With {.Kind = "text", .Node = node, .Big = headingDepth > 0}
                    pending.Text &= text
                    pending.Nodes.Add(node)
                Case "#comment", "script", "style", "head", "title"
                Case "a"
                    If node.Attributes("href") Is Nothing Then
                        For Each child In node.ChildNodes.ToList()
                            Walk(child)
                        Next
                        Return
                    End If
                    Dim text = Clean(node.InnerText).Trim()
                    Add("a", If(text = "", node.GetAttributeValue("href", ""), text), node)
                Case "img"
                    Add("img", "[Image: " & Clean(node.GetAttributeValue("alt", "")) & "] " & node.GetAttributeValue("src", ""), node)
                Case "input", "textarea", "button"
                    Dim type = node.GetAttributeValue("type", If(node.Name = "button", "submit", "text")).ToLower()
                    If type = "submit" OrElse type = "image" Then
                        Add("submit", "[ " & If(node.Name = "button", Clean(node.InnerText).Trim(), node.GetAttributeValue("value", "Submit")) & " ]", node)
                    ElseIf node.Name = "textarea" OrElse Fields.Contains(type) Then
                        Dim value = FieldValue(node)
                        Add("input", node.GetAttributeValue("name", "") & ": [" & If(type = "password", New String("*"c, value.Length), value) & "]", node)
                    End If
                Case Else
                    Dim block = Blocks.Contains(node.Name)
                    Dim heading = Regex.IsMatch(node.Name, "^h[1-6]$")
                    If block Then Flush()
                    If heading Then headingDepth += 1
                    For Each child In node.ChildNodes.ToList()
                        Walk(child)
                    Next
                    If heading Then headingDepth -= 1
                    If block Then Flush()
            End Select
        End Sub

        Private Shared Function FieldValue(ByVal node As HtmlNode) As String
            Return HtmlEntity.DeEntitize(node.GetAttributeValue("value", node.InnerText))
        End Function

        Private Sub Add(ByVal kind As String, ByVal text As String, ByVal node As HtmlNode)
            Flush()
            lines.Add(New Line With {.Kind = kind, .Text = text, .Node = node, .Nodes = New List(Of HtmlNode) From {node}})
        End Sub

        Private Sub Flush()
            If pending Is Nothing Then Return
            pending.Text = pending.Text.Trim()
            lines.Add(pending)
            pending = Nothing
        End Sub

        Private Sub Draw(ByVal g As Graphics)
            Dim back = Color.White
            Dim bgcolor = Document.Body.GetAttribute("bgcolor")
            If bgcolor <> "" Then
                Try
                    back = ColorTranslator.FromHtml(bgcolor)
                Catch
                End Try
            End If
            g.Clear(back)
            Dim fore = If(back.GetBrightness() < 0.4, Color.White, Color.Black)
            For i = 0 To lines.Count - 1
                Dim ln = lines(i)
                If IsSelected(i) Then g.FillRectangle(SystemBrushes.Highlight, ln.Rect)
                Dim ink = If(IsSelected(i), SystemColors.HighlightText, If(ln.Kind = "a", Color.Blue, If(ln.Kind = "text", fore, Color.DarkGreen)))
                Using brush As New SolidBrush(ink)
                    g.DrawString(ln.Text, LineFont(ln), brush, New RectangleF(ln.Rect.X, ln.Rect.Y, ln.Rect.Width + 2, ln.Rect.Height))
                End Using
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            Draw(e.Graphics)
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            If Document IsNot Nothing Then Relayout()
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            MakeFonts()
            If Document IsNot Nothing Then Relayout()
        End Sub

        ' Draws the page from its top into a new bitmap of the given size.
        Public Function GetBitmap(ByVal width As Integer, ByVal height As Integer) As Bitmap
            Dim bmp As New Bitmap(width, height)
            Using g = Graphics.FromImage(bmp)
                Draw(g)
            End Using
            Return bmp
        End Function

        ' The body's box is the whole page; another element's box covers the lines it shows.
        Friend Function Box(ByVal node As HtmlNode) As Rectangle
            If node.Name = "body" Then Return New Rectangle(Point.Empty, pageSize)
            Dim inside = lines.Where(Function(ln) ln.Nodes.Any(Function(n) n Is node OrElse n.Ancestors().Contains(node))).Select(Function(ln) ln.Rect)
            Return If(inside.Any(), inside.Aggregate(AddressOf Rectangle.Union), Rectangle.Empty)
        End Function

        Public Function GetMarkupDocumentViewer() As MarkupDocumentViewer
            Return New MarkupDocumentViewer(Me)
        End Function

        Friend Sub SetZoom(ByVal factor As Single)
            zoom = factor
            MakeFonts()
            Relayout()
        End Sub

        ' ---- Mouse: a click on a line follows a link, edits a field or submits a form; a drag selects lines ----

        Private Function LineAt(ByVal p As Point) As Integer
            p.Offset(-AutoScrollPosition.X, -AutoScrollPosition.Y)
            Return lines.FindIndex(Function(ln) ln.Rect.Contains(p))
        End Function

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Dim i = LineAt(e.Location)
            ' Links and fields take the focus, as in a browser; anywhere else leaves it on the body.
            Document.Active = If(i < 0 OrElse lines(i).Kind = "text", Nothing, lines(i).Node)
            If e.Button = MouseButtons.Left Then
                pressed = i
                selFrom = -1
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim i = LineAt(e.Location)
            If e.Button = MouseButtons.Left AndAlso pressed >= 0 AndAlso i >= 0 AndAlso (i <> pressed OrElse selFrom >= 0) Then
                selFrom = pressed
                selTo = i
                Invalidate()
            End If
            SetStatus(If(i >= 0 AndAlso lines(i).Kind = "a", Pages.Resolve(Url, lines(i).Node.GetAttributeValue("href", "")), ""))
            Cursor = If(i >= 0 AndAlso lines(i).Kind <> "text", Cursors.Hand, Cursors.Default)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim i = LineAt(e.Location)
            If e.Button = MouseButtons.Left AndAlso i >= 0 AndAlso i = pressed AndAlso selFrom < 0 Then Activate(lines(i))
            pressed = -1
        End Sub

        Private Sub Activate(ByVal ln As Line)
            Select Case ln.Kind
                Case "a"
                    Dim target = Pages.Resolve(Url, ln.Node.GetAttributeValue("href", ""))
                    ' Only _blank opens a new window here; any other target, a named window
                    ' included, loads in this control, whereas a browser opens a named window that
                    ' does not yet exist.
                    If ln.Node.GetAttributeValue("target", "") <> "_blank" Then
                        Navigate(target)
                        Return
                    End If
                    Dim args As New GeckoCreateWindow2EventArgs
                    RaiseEvent CreateWindow2(Me, args)
                    If args.Cancel Then Return
                    ' Not cancelled: like Gecko when no handler supplies a browser, open a plain popup window.
                    Dim popup As New Form With {.Size = New Size(800, 600)}
                    Dim browser As New GeckoWebBrowser With {.Dock = DockStyle.Fill}
                    popup.Controls.Add(browser)
                    popup.Show()
                    browser.Navigate(target)
                    popup.Text = browser.DocumentTitle
                Case "input"
                    ' Fields are edited through a dialog rather than in place, and the answer is
                    ' written into the value attribute, which GetAttribute then reports; a browser
                    ' changes only the field's live value and leaves the attribute as it was.
                    Dim value = InputBox(ln.Node.GetAttributeValue("name", ""), DocumentTitle, FieldValue(ln.Node))
                    ln.Node.SetAttributeValue("value", HtmlEntity.Entitize(value, True, True))
                    Relayout()
                Case "submit"
                    Submit(ln.Node)
                Case "text"
                    ' Unlike a browser's in-place editing, a whole line is replaced through a
                    ' dialog, and an empty answer or Cancel leaves it unchanged. The new text goes
                    ' into the line's first text node and the others are emptied, so a line
                    ' spanning several elements keeps only the first one's markup around it.
                    If Not Editable Then Return
                    Dim value = InputBox("", DocumentTitle, ln.Text)
                    If value = "" Then Return
                    For Each n In ln.Nodes
                        CType(n, HtmlTextNode).Text = ""
                    Next
                    CType(ln.Nodes(0), HtmlTextNode).Text = HtmlEntity.Entitize(value, True, True)
                    Relayout()
            End Select
        End Sub

        ' Raises DomSubmit, then sends the form's fields (GET or POST) to its action.
        Private Sub Submit(ByVal button As HtmlNode)
            RaiseEvent DomSubmit(Me, New GeckoDomEventArgs)
            Dim form = button.Ancestors("form").FirstOrDefault()
            If form Is Nothing Then Return
            Dim pairs As New List(Of String)
            ' Sends only input and textarea fields, disabled ones included, so select elements are
            ' never sent; a browser sends a select's chosen option and skips disabled fields.
            For Each field In form.Descendants().Where(Function(n) (n.Name = "input" OrElse n.Name = "textarea") AndAlso n.GetAttributeValue("name", "") <> "")
                Dim type = field.GetAttributeValue("type", "text").ToLower()
                ' A checked box or radio with no value attribute sends its inner text here,
                ' usually empty, whereas a browser sends "on".
                If (type = "checkbox" OrElse type = "radio") AndAlso field.Attributes("checked") Is Nothing Then Continue For
                If (type = "submit" OrElse type = "image" OrElse type = "button" OrElse type = "reset" OrElse type = "file") AndAlso field IsNot button Then Continue For
                pairs.Add(Uri.EscapeDataString(field.GetAttributeValue("name", "")) & "=" & Uri.EscapeDataString(FieldValue(field)))
            Next
            Dim action = Pages.Resolve(Url, form.GetAttributeValue("action", ""))
            If form.GetAttributeValue("method", "get").ToLower() = "post" Then
                Load(New Uri(action), String.Join("&", pairs))
            Else
                Load(New Uri(action.Split("?"c)(0) & "?" & String.Join("&", pairs)), Nothing)
            End If
        End Sub

        ' ---- Selection, clipboard and editing (Cut and Paste change the page only when the body is contentEditable) ----

        Private Function IsSelected(ByVal i As Integer) As Boolean
            Return selFrom >= 0 AndAlso i >= Math.Min(selFrom, selTo) AndAlso i <= Math.Max(selFrom, selTo)
        End Function

        Private Function SelectedLines() As List(Of Line)
            Return lines.Where(Function(ln, i) IsSelected(i)).ToList()
        End Function

        Private ReadOnly Property Editable As Boolean
            Get
                Dim value = Document.Body.ContentEditable.ToLower()
                ' Treats any contenteditable value other than "false", or a missing attribute, as
                ' editable, whereas HTML treats an unknown value the same as a missing one.
                Return value <> "false" AndAlso value <> "inherit"
            End Get
        End Property

        Public Sub SelectAll()
            selFrom = 0
            selTo = lines.Count - 1
            Invalidate()
        End Sub

        Public Sub CopySelection()
            Dim text = String.Join(Environment.NewLine, SelectedLines().Select(Function(ln) ln.Text))
            ' Copies whole drawn lines joined by line breaks, not the exact span a browser would
            ' copy; an empty selection leaves the clipboard as it was.
            If text <> "" Then Clipboard.SetText(text)
        End Sub

        Public Sub CutSelection()
            If Not Editable Then Return
            CopySelection()
            RemoveSelection()
        End Sub

        ' Puts the clipboard's text in a new paragraph in place of the selection, or at the page's end.
        Public Sub Paste()
            If Not Editable OrElse Not Clipboard.ContainsText() Then Return
            Dim para = HtmlNode.CreateNode("<p></p>")
            para.AppendChild(Document.Html.CreateTextNode(HtmlEntity.Entitize(Clipboard.GetText(), True, True)))
            Dim selected = SelectedLines()
            If selected.Count = 0 Then
                Document.Body.Node.AppendChild(para)
            Else
                Dim last = selected.Last().Nodes.Last()
                last.ParentNode.InsertAfter(para, last)
            End If
            RemoveSelection()
        End Sub

        Private Sub RemoveSelection()
            For Each ln In SelectedLines()
                For Each n In ln.Nodes
                    n.Remove()
                Next
            Next
            selFrom = -1
            Relayout()
        End Sub

        ' Writes the page as it now is (with any edits) as HTML.
        Public Sub SaveDocument(ByVal filename As String)
            File.WriteAllText(filename, Document.Html.DocumentNode.OuterHtml)
        End Sub

        Public Sub ViewSource()
            ShowText("Source of: " & Url.ToString(), source)
        End Sub

        Public Sub ShowPageProperties()
            ShowText("Page Info", "Title: " & DocumentTitle & vbLf & "Address: " & Url.ToString() & vbLf & "Domain: " & Document.Domain & vbLf &
                     "Size: " & source.Length & " characters" & vbLf & "Links: " & Document.Links.Count & vbLf & "Images: " & Document.Images.Count)
        End Sub

        Private Shared Sub ShowText(ByVal title As String, ByVal text As String)
            Dim window As New Form With {.Text = title, .Size = New Size(640, 480)}
            window.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Text = text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)})
            window.Show()
        End Sub

    End Class

End Namespace
