Imports System.IO
Imports System.Net
Imports System.Security.Cryptography

''' <summary>
''' Fetches what the browser tabs show beside the page: the site's icon and web images. Keeps
''' saved passwords and card data enciphered in the settings.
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

    ''' <summary>The text enciphered for the current Windows user (DPAPI), as Base64 for the settings file.</summary>
    Public Function Protect(ByVal value As String) As String
        Return Convert.ToBase64String(ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(value), Nothing, DataProtectionScope.CurrentUser))
    End Function

    ''' <summary>The text that Protect enciphered. An empty setting stays empty, and a value saved
    ''' before these settings were enciphered is read as it was written.</summary>
    Public Function Unprotect(ByVal value As String) As String
        If value = "" Then Return ""
        Try
            Return System.Text.Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(value), Nothing, DataProtectionScope.CurrentUser))
        Catch ex As FormatException
            Return value
        Catch ex As CryptographicException
            Return value
        End Try
    End Function

End Module
