' Part of both renderer stand-ins, stubs/mono-webkit and stubs/Gecko (each compiles this file in):
' fetching a page (about:, file://, http(s):// following each redirect here), the error page, and
' parsing HTML with HtmlAgilityPack and reading its title, links and link addresses.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports HtmlAgilityPack

Friend Module Pages

    ' The page's HTML, or Nothing when redirecting (asked before each redirect) answers False; an error
    ' page under errorTitle when it cannot be had. target ends as the address read.
    Function Fetch(ByRef target As Uri, post As String, errorTitle As String, Optional redirecting As Func(Of Uri, Boolean) = Nothing) As String
        Try
            Select Case target.Scheme
                Case "about" : Return "<html><head></head><body></body></html>"
                Case "file" : Return File.ReadAllText(target.LocalPath)
                Case "http", "https"
                    For hop = 1 To 20
                        Dim request = CType(WebRequest.Create(target), HttpWebRequest)
                        request.AllowAutoRedirect = False
                        If post IsNot Nothing Then
                            request.Method = "POST"
                            request.ContentType = "application/x-www-form-urlencoded"
                            Using body As New StreamWriter(request.GetRequestStream())
                                body.Write(post)
                            End Using
                        End If
                        Dim response As HttpWebResponse
                        Try
                            response = request.GetResponse()
                        Catch ex As WebException When ex.Response IsNot Nothing
                            response = ex.Response ' error pages are shown as the server sent them
                        End Try
                        Using response
                            Dim location = response.Headers("Location")
                            If CInt(response.StatusCode) \ 100 = 3 AndAlso location IsNot Nothing Then
                                Dim moved As New Uri(target, location)
                                If redirecting IsNot Nothing AndAlso Not redirecting(moved) Then Return Nothing
                                target = moved
                                post = Nothing
                                Continue For
                            End If
                            Dim charset = Regex.Match(response.ContentType, "charset=([\w-]+)", RegexOptions.IgnoreCase)
                            Using reader As New StreamReader(response.GetResponseStream(), If(charset.Success, Encoding.GetEncoding(charset.Groups(1).Value), Encoding.UTF8))
                                Return reader.ReadToEnd()
                            End Using
                        End Using
                    Next
                    Throw New WebException("Too many redirects.")
            End Select
            Throw New NotSupportedException("This renderer cannot load " & target.Scheme & ": addresses.")
        Catch ex As Exception
            Return ErrorPage(errorTitle, target.ToString(), ex.Message)
        End Try
    End Function

    Function ErrorPage(title As String, address As String, message As String) As String
        Return "<html><head><title>" & title & "</title></head><body><h1>" & title & "</h1><p>" & WebUtility.HtmlEncode(address) & "</p><p>" & WebUtility.HtmlEncode(message) & "</p></body></html>"
    End Function

    ''' <summary>Reads the HTML in; a page without a body gets one around its content.</summary>
    Function Parse(text As String) As HtmlDocument
        Dim doc As New HtmlDocument()
        doc.LoadHtml(text)
        If doc.DocumentNode.SelectSingleNode("//body") Is Nothing Then doc.LoadHtml("<html><body>" & text & "</body></html>")
        Return doc
    End Function

    Function Clean(text As String) As String
        Return Regex.Replace(HtmlEntity.DeEntitize(text), "\s+", " ")
    End Function

    Function Title(doc As HtmlDocument) As String
        Dim t = doc.DocumentNode.SelectSingleNode("//title")
        Return If(t Is Nothing, "", Clean(t.InnerText).Trim())
    End Function

    Function Links(doc As HtmlDocument) As IEnumerable(Of HtmlNode)
        Return doc.DocumentNode.Descendants().Where(Function(n) (n.Name = "a" OrElse n.Name = "area") AndAlso n.Attributes("href") IsNot Nothing)
    End Function

    ''' <summary>A link's href as an absolute address, or as written when it is none.</summary>
    Function Resolve(base As Uri, href As String) As String
        Dim u As Uri = Nothing
        href = HtmlEntity.DeEntitize(href).Trim()
        Return If(Uri.TryCreate(base, href, u), u.AbsoluteUri, href)
    End Function

End Module
