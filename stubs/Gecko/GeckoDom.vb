' Gecko (stand-in for GeckoFX, see GeckoWebBrowser.vb): the page's DOM as the program reads it,
' over HtmlAgilityPack's document, plus the event argument types the program handles.
Imports System.ComponentModel
Imports HtmlDocument = HtmlAgilityPack.HtmlDocument

Namespace Gecko

    Public Class GeckoDomDocument
        Friend ReadOnly Html As HtmlDocument
        Friend Active As HtmlNode
        Private ReadOnly browser As GeckoWebBrowser
        Private ReadOnly address As Uri

        Friend Sub New(ByVal browser As GeckoWebBrowser, ByVal html As HtmlDocument, ByVal address As Uri)
            Me.browser = browser
            Me.Html = html
            Me.address = address
        End Sub

        ' The page's host; "" for about:blank and files.
        Public ReadOnly Property Domain As String
            Get
                Return address.Host
            End Get
        End Property

        Public ReadOnly Property Body As GeckoHtmlElement
            Get
                Return Wrap(Html.DocumentNode.SelectSingleNode("//body"))
            End Get
        End Property

        ' The link or field last clicked in the page, else the body.
        Public ReadOnly Property ActiveElement As GeckoHtmlElement
            Get
                Return If(Active Is Nothing, Body, Wrap(Active))
            End Get
        End Property

        Public ReadOnly Property Links As List(Of GeckoHtmlElement)
            Get
                Return Pages.Links(Html).Select(AddressOf Wrap).ToList()
            End Get
        End Property

        Public ReadOnly Property Images As List(Of GeckoHtmlElement)
            Get
                Return GetElementsByTagName("img")
            End Get
        End Property

        Public Function GetElementById(ByVal id As String) As GeckoHtmlElement
            Return Wrap(Html.GetElementbyId(id))
        End Function

        Public Function GetElementsByTagName(ByVal tagName As String) As List(Of GeckoHtmlElement)
            Return Html.DocumentNode.Descendants(tagName.ToLower()).Select(AddressOf Wrap).ToList()
        End Function

        Private Function Wrap(ByVal node As HtmlNode) As GeckoHtmlElement
            Return If(node Is Nothing, Nothing, New GeckoHtmlElement(browser, node))
        End Function
    End Class

    Public Class GeckoHtmlElement
        Friend ReadOnly Node As HtmlNode
        Private ReadOnly browser As GeckoWebBrowser

        Friend Sub New(ByVal browser As GeckoWebBrowser, ByVal node As HtmlNode)
            Me.browser = browser
            Me.Node = node
        End Sub

        ' "" when the attribute is missing.
        Public Function GetAttribute(ByVal name As String) As String
            Return HtmlEntity.DeEntitize(Node.GetAttributeValue(name, ""))
        End Function

        Public Sub SetAttribute(ByVal name As String, ByVal value As String)
            Node.SetAttributeValue(name, HtmlEntity.Entitize(value, True, True))
            browser.Relayout()
        End Sub

        ' All the text inside the element, as DOM textContent gives it.
        Public ReadOnly Property TextContent As String
            Get
                Return HtmlEntity.DeEntitize(Node.InnerText)
            End Get
        End Property

        ' The contenteditable attribute ("inherit" when missing); any value but "false" makes it editable.
        Public Property ContentEditable As String
            Get
                ' Gives the attribute exactly as written, so an empty attribute gives "" here,
                ' whereas the DOM's contentEditable gives only "true", "false" or "inherit".
                Return Node.GetAttributeValue("contenteditable", "inherit")
            End Get
            Set(ByVal value As String)
                SetAttribute("contenteditable", value)
            End Set
        End Property

        Public ReadOnly Property OffsetWidth As Integer
            Get
                ' Covers only the drawn lines showing this node or its descendants, and is 0 for
                ' an element that draws none, whereas a browser gives the width of the element's
                ' laid-out box.
                Return browser.Box(Node).Width
            End Get
        End Property

        Public ReadOnly Property OffsetHeight As Integer
            Get
                Return browser.Box(Node).Height
            End Get
        End Property
    End Class

    Public Class MarkupDocumentViewer
        Private ReadOnly browser As GeckoWebBrowser

        Friend Sub New(ByVal browser As GeckoWebBrowser)
            Me.browser = browser
        End Sub

        ' 1 is normal size; text is drawn this many times larger.
        Public Sub SetFullZoomAttribute(ByVal fullZoom As Single)
            browser.SetZoom(fullZoom)
        End Sub
    End Class

    Public Class GeckoNavigatingEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Uri As Uri

        Friend Sub New(ByVal target As Uri)
            Uri = target
        End Sub
    End Class

    Public Class GeckoRedirectingEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Uri As Uri

        Friend Sub New(ByVal target As Uri)
            Uri = target
        End Sub
    End Class

    ''' <summary>
    ''' Carries no members in this stub; GeckoFX's version also lets a handler supply the browser
    ''' for the new window.
    ''' </summary>
    Public Class GeckoCreateWindow2EventArgs
        Inherits CancelEventArgs
    End Class

    Public Class GeckoDomEventArgs
        Inherits EventArgs
    End Class

    Public Class JavascriptErrorEventArgs
        Inherits EventArgs
        Public ReadOnly Property ErrorNumber As Integer
        Public ReadOnly Property Line As Integer
        Public ReadOnly Property Message As String

        Friend Sub New(ByVal errorNumber As Integer, ByVal line As Integer, ByVal message As String)
            Me.ErrorNumber = errorNumber
            Me.Line = line
            Me.Message = message
        End Sub
    End Class

End Namespace
