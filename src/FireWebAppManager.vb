Imports System.IO
Imports System.Net

''' <summary>
''' Fetches what the browser tabs show beside the page: the site's icon and web images.
''' </summary>
Public Module FireWebAppManager

    ''' <summary>The icon at the address, or Nothing when it cannot be had.</summary>
    Public Function GetFavIcon(ByVal url As String) As Icon
        Try
            Using client As New WebClient
                Using stream As New MemoryStream(client.DownloadData(url))
                    Return New Icon(stream)
                End Using
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>Loads the web image at the address into the box before it returns.</summary>
    Public Sub LoadWebImageToPictureBox(ByVal box As PictureBox, ByVal url As String)
        Using client As New WebClient
            Using stream As New MemoryStream(client.DownloadData(url))
                box.Image = New Bitmap(Image.FromStream(stream))
            End Using
        End Using
    End Sub

End Module
