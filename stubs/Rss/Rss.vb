' Rss: a small stand-in for the RSS.NET library (namespace Rss), which no package registry serves.
' It reads RSS 2.0 feeds (rss/channel/item) from a file or http(s) address with System.Xml and
' offers only the members the program calls: RssFeed.Read, Channels, Items and the item fields.
Namespace Rss

    Public Class RssFeed
        Public ReadOnly Property Channels As New List(Of RssChannel)

        Public Shared Function Read(ByVal url As String) As RssFeed
            Dim xml As New XmlDocument
            xml.Load(url)
            Dim feed As New RssFeed
            For Each channelNode As XmlNode In xml.SelectNodes("/rss/channel")
                Dim channel As New RssChannel
                For Each itemNode As XmlNode In channelNode.SelectNodes("item")
                    channel.Items.Add(New RssItem(itemNode))
                Next
                feed.Channels.Add(channel)
            Next
            Return feed
        End Function
    End Class

    Public Class RssChannel
        ' A List, so that it can be a ListBox's DataSource.
        Public ReadOnly Property Items As New List(Of RssItem)
    End Class

    Public Class RssItem
        Public ReadOnly Property Title As String
        Public ReadOnly Property Description As String
        Public ReadOnly Property Author As String
        Public ReadOnly Property PubDate As DateTime
        Public ReadOnly Property Link As Uri
        Public ReadOnly Property Guid As RssGuid
        Public ReadOnly Property Comments As String

        Friend Sub New(ByVal node As XmlNode)
            Title = Field(node, "title")
            Description = Field(node, "description")
            Author = Field(node, "author")
            Comments = Field(node, "comments")
            If Field(node, "link") IsNot Nothing Then Link = New Uri(Field(node, "link"))
            If Field(node, "guid") IsNot Nothing Then Guid = New RssGuid(Field(node, "guid"))
            ' RFC 822 dates ("Tue, 03 Jun 2003 09:39:21 GMT"); a missing or unreadable date stays MinValue.
            If Field(node, "pubDate") IsNot Nothing Then
                DateTime.TryParse(Field(node, "pubDate"), CultureInfo.InvariantCulture, DateTimeStyles.None, _PubDate)
            End If
        End Sub

        Private Shared Function Field(ByVal node As XmlNode, ByVal name As String) As String
            Dim child = node.SelectSingleNode(name)
            Return If(child Is Nothing, Nothing, child.InnerText.Trim())
        End Function

        ' A ListBox bound to Items shows this text.
        Public Overrides Function ToString() As String
            Return If(Title, Description)
        End Function
    End Class

    Public Class RssGuid
        Public ReadOnly Property Name As String

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

End Namespace
