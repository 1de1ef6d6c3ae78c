''' <summary>
''' Shows the saved contact, card and address details as name and value rows, and copies the chosen
''' value to the Clipboard.
''' </summary>
Public Class FillDataFromSecure
    Private Sub FillDataFromSecure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The data FireWebSecureSettings saves, one row each.
        ListView1.Items.Add("Phone Number").SubItems.Add(My.Settings.PhoneNumber)
        ListView1.Items.Add("Email Address").SubItems.Add(My.Settings.EmailAddress)
        ' Only the three card fields pass through Unprotect, which returns an empty setting as
        ' empty and returns a value that is not enciphered Base64 as stored.
        ListView1.Items.Add("Card Account Number").SubItems.Add(Unprotect(My.Settings.CardAccountNumber))
        ListView1.Items.Add("Card Holder Name").SubItems.Add(Unprotect(My.Settings.CardName))
        ListView1.Items.Add("Card Validation Expiry").SubItems.Add(Unprotect(My.Settings.CardValidation))
        ListView1.Items.Add("Country").SubItems.Add(My.Settings.Country)
        ListView1.Items.Add("State").SubItems.Add(My.Settings.State)
        ListView1.Items.Add("City").SubItems.Add(My.Settings.City)
        ListView1.Items.Add("Pin/Zip Code").SubItems.Add(My.Settings.Pincode)
        ListView1.Items.Add("Address").SubItems.Add(My.Settings.Address)
    End Sub

    ''' <summary>
    ''' Serves both the button and a double-click on a row, and uses only the first selected row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, ListView1.DoubleClick
        ' The chosen value goes to the Clipboard, ready to paste into a web form.
        If ListView1.SelectedItems.Count > 0 AndAlso ListView1.SelectedItems(0).SubItems(1).Text <> "" Then
            ' The empty-value test before this matters because Clipboard.SetText throws on an
            ' empty string.
            Clipboard.SetText(ListView1.SelectedItems(0).SubItems(1).Text)
            Label1.Text = ListView1.SelectedItems(0).Text & " copied."
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
